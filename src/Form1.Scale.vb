' Rescales the form's whole fixed layout by one factor. The layout covers the key grid, the
' readout labels, and the ten rows of title, scale and value labels with their delete, paste and
' copy button columns. The single routine reads env_scale and picks a ratio of 1 or 1.35. It then
' gives every control a new font, position and size, each computed by multiplying a hard-coded
' base number by that ratio. The form's own size limits are set last. Every value comes from
' constants, not from the controls' current bounds, so calling the routine again after env_scale
' changes gives the same layout rather than scaling a second time. Option Compare Text makes any =
' or Like string comparison in this file case-insensitive.
Option Compare Text

Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' The routine takes no parameters; env_scale is its only input. It reads every control field
    ''' directly, so it can only run once those controls exist, or the first assignment to a missing
    ''' one throws NullReferenceException. Each control is set in an independent block, so adding a
    ''' control means adding a block with its own base font size, position and size.
    ''' </summary>
    Private Sub evbefen_scale()
        ' Double keeps the fraction of each product until CInt rounds it. With ratio 1 every
        ' control lands exactly on its base numbers; for example, B_num0 sits at (593, 146) with
        ' size 35x22.
        Dim ratio As Double = 1
        ' 1.35F is a Single literal widened to Double, so ratio is about 1.35000002 rather than
        ' exactly 1.35. The small excess only matters where a product falls on .5. The form's base
        ' height 350 gives about 472.500008, which CInt rounds up to 473.
        If env_scale Then ratio = 1.35F

        ' Font sizes are scaled too, in points, so 9.75 becomes about 13.16 pt at 1.35. The Double
        ' product is passed where the Font constructor takes a Single em size. The final argument
        ' is the GDI character set, and it is the same for every control in the routine. A new
        ' Font object is created and assigned on every call.
        B_num0.Font = New Font("MS UI Gothic", 9.75 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        ' CInt rounds to the nearest integer, with halves going to the even one. Here (593*1.35,
        ' 146*1.35) = (800.55, 197.1) becomes (801, 197). Position and size are rounded
        ' separately, so a 3-pixel gap between keys can turn into 4 or 5. For example, the x=555
        ' key ends at 749 + 47 = 796 and this column starts at 801, a gap of 5; the next column
        ' starts at 852 after 801 + 47 = 848, a gap of 4.
        B_num0.Location = New Point(CInt(593 * ratio), CInt(146 * ratio))
        ' 35x22 is the standard key cell. At 1.35 it becomes 47x30, from 47.25 and 29.7 rounded.
        B_num0.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        ' B_back is in the right-hand column at x=709, which is 51 wide instead of the keys' 35.
        ' It uses the other font family at 9 pt rather than 9.75.
        B_back.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_back.Location = New Point(CInt(709 * ratio), CInt(123 * ratio))
        B_back.Size = New Size(CInt(51 * ratio), CInt(22 * ratio))

        B_hex.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        ' The y=52 row above the keys holds B_hex, B_dec, B_oct and B_bin across the four key
        ' columns, with L_digit at x=709 completing the row.
        B_hex.Location = New Point(CInt(555 * ratio), CInt(52 * ratio))
        B_hex.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        ' The digit keys form a grid. Columns are at x = 555, 593, 631 and 669, 38 apart (35 wide
        ' plus a 3-pixel gap). Rows are at y = 77, 100, 123 and 146, 23 apart (22 tall plus 1).
        ' B_num1 to B_num3 sit on row 123, B_num4 to B_num6 on 100, B_num7 to B_num9 on 77, and
        ' B_num0 is on 146 under B_num1.
        B_num1.Font = New Font("MS UI Gothic", 9.75 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_num1.Location = New Point(CInt(593 * ratio), CInt(123 * ratio))
        B_num1.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_num2.Font = New Font("MS UI Gothic", 9.75 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_num2.Location = New Point(CInt(631 * ratio), CInt(123 * ratio))
        B_num2.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_num3.Font = New Font("MS UI Gothic", 9.75 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_num3.Location = New Point(CInt(669 * ratio), CInt(123 * ratio))
        B_num3.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_num4.Font = New Font("MS UI Gothic", 9.75 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_num4.Location = New Point(CInt(593 * ratio), CInt(100 * ratio))
        B_num4.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_num5.Font = New Font("MS UI Gothic", 9.75 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_num5.Location = New Point(CInt(631 * ratio), CInt(100 * ratio))
        B_num5.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_num6.Font = New Font("MS UI Gothic", 9.75 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_num6.Location = New Point(CInt(669 * ratio), CInt(100 * ratio))
        B_num6.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_num7.Font = New Font("MS UI Gothic", 9.75 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_num7.Location = New Point(CInt(593 * ratio), CInt(77 * ratio))
        B_num7.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_num8.Font = New Font("MS UI Gothic", 9.75 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_num8.Location = New Point(CInt(631 * ratio), CInt(77 * ratio))
        B_num8.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_num9.Font = New Font("MS UI Gothic", 9.75 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_num9.Location = New Point(CInt(669 * ratio), CInt(77 * ratio))
        B_num9.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        ' B_numA to B_numF fill the x=555 column, one per row from y=77 down to y=192. B_hex takes
        ' that column's y=52 slot above them.
        B_numA.Font = New Font("MS UI Gothic", 9.75 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_numA.Location = New Point(CInt(555 * ratio), CInt(77 * ratio))
        B_numA.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_numB.Font = New Font("MS UI Gothic", 9.75 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_numB.Location = New Point(CInt(555 * ratio), CInt(100 * ratio))
        B_numB.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_numC.Font = New Font("MS UI Gothic", 9.75 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_numC.Location = New Point(CInt(555 * ratio), CInt(123 * ratio))
        B_numC.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_numD.Font = New Font("MS UI Gothic", 9.75 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_numD.Location = New Point(CInt(555 * ratio), CInt(146 * ratio))
        B_numD.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_numE.Font = New Font("MS UI Gothic", 9.75 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_numE.Location = New Point(CInt(555 * ratio), CInt(169 * ratio))
        B_numE.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_numF.Font = New Font("MS UI Gothic", 9.75 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_numF.Location = New Point(CInt(555 * ratio), CInt(192 * ratio))
        B_numF.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        ' B_ca, B_ce and B_back stack in the 51-wide x=709 column on rows 77, 100 and 123. Further
        ' down the same column, B_paste is at 169 and B_copy at 192, and no control here is placed
        ' at row 146 of that column.
        B_ce.Font = New Font("MS UI Gothic", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_ce.Location = New Point(CInt(709 * ratio), CInt(100 * ratio))
        B_ce.Size = New Size(CInt(51 * ratio), CInt(22 * ratio))

        B_ca.Font = New Font("MS UI Gothic", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_ca.Location = New Point(CInt(709 * ratio), CInt(77 * ratio))
        B_ca.Size = New Size(CInt(51 * ratio), CInt(22 * ratio))

        ' B_period takes the cell at (593,169), directly under B_num0.
        B_period.Font = New Font("ＭＳ ゴシック", 9.75 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_period.Location = New Point(CInt(593 * ratio), CInt(169 * ratio))
        B_period.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        ' The x=631 column holds B_add, B_multiply and B_divide on rows 146, 169 and 192.
        ' B_subtract sits at (669,146), beside B_add.
        B_add.Font = New Font("ＭＳ ゴシック", 9.75 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_add.Location = New Point(CInt(631 * ratio), CInt(146 * ratio))
        B_add.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_equale.Font = New Font("ＭＳ ゴシック", 9.75 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        ' B_equale takes the x=669 column below B_subtract, starting at row 169.
        B_equale.Location = New Point(CInt(669 * ratio), CInt(169 * ratio))
        ' This is the only key two rows tall: 45 = 22 + 1 + 22, so it covers rows 169 and 192.
        ' Scaled, its top 228 plus height 61 ends at 289. That matches the 192 row's bottom of 259
        ' + 30, so the rounding keeps those edges aligned.
        B_equale.Size = New Size(CInt(35 * ratio), CInt(45 * ratio))

        B_dec.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_dec.Location = New Point(CInt(593 * ratio), CInt(52 * ratio))
        B_dec.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_oct.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_oct.Location = New Point(CInt(631 * ratio), CInt(52 * ratio))
        B_oct.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_bin.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_bin.Location = New Point(CInt(669 * ratio), CInt(52 * ratio))
        B_bin.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_divide.Font = New Font("ＭＳ ゴシック", 9.75 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_divide.Location = New Point(CInt(631 * ratio), CInt(192 * ratio))
        B_divide.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_multiply.Font = New Font("ＭＳ ゴシック", 9.75 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_multiply.Location = New Point(CInt(631 * ratio), CInt(169 * ratio))
        B_multiply.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_subtract.Font = New Font("ＭＳ ゴシック", 9.75 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_subtract.Location = New Point(CInt(669 * ratio), CInt(146 * ratio))
        B_subtract.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        ' B_plusminus closes the x=593 column at row 192, under B_period.
        B_plusminus.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_plusminus.Location = New Point(CInt(593 * ratio), CInt(192 * ratio))
        B_plusminus.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_copy.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_copy.Location = New Point(CInt(709 * ratio), CInt(192 * ratio))
        B_copy.Size = New Size(CInt(51 * ratio), CInt(22 * ratio))

        B_paste.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_paste.Location = New Point(CInt(709 * ratio), CInt(169 * ratio))
        B_paste.Size = New Size(CInt(51 * ratio), CInt(22 * ratio))

        ' The four copy keys at x=725 sit on rows 218, 241, 264 and 287. Each one is to the right
        ' of the readout label on the same row: L_hex, L_dec, L_oct and L_bin.
        B_copyhex.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_copyhex.Location = New Point(CInt(725 * ratio), CInt(218 * ratio))
        B_copyhex.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_copydec.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_copydec.Location = New Point(CInt(725 * ratio), CInt(241 * ratio))
        B_copydec.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_copyoct.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_copyoct.Location = New Point(CInt(725 * ratio), CInt(264 * ratio))
        B_copyoct.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_copybin.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_copybin.Location = New Point(CInt(725 * ratio), CInt(287 * ratio))
        B_copybin.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        ' The list has ten rows at y = 54, 77, … 261, 23 apart. Its first row is at 54, two pixels
        ' below the key area's top row at 52. B_copy01 to B_copy10 form the x=514 column, one
        ' pixel past the value labels, which end at 308 + 205 = 513.
        B_copy01.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_copy01.Location = New Point(CInt(514 * ratio), CInt(54 * ratio))
        B_copy01.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_copy02.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_copy02.Location = New Point(CInt(514 * ratio), CInt(77 * ratio))
        B_copy02.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_copy03.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_copy03.Location = New Point(CInt(514 * ratio), CInt(100 * ratio))
        B_copy03.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_copy04.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_copy04.Location = New Point(CInt(514 * ratio), CInt(123 * ratio))
        B_copy04.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_copy05.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_copy05.Location = New Point(CInt(514 * ratio), CInt(146 * ratio))
        B_copy05.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_copy06.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_copy06.Location = New Point(CInt(514 * ratio), CInt(169 * ratio))
        B_copy06.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_copy07.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_copy07.Location = New Point(CInt(514 * ratio), CInt(192 * ratio))
        B_copy07.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_copy08.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_copy08.Location = New Point(CInt(514 * ratio), CInt(215 * ratio))
        B_copy08.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_copy09.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_copy09.Location = New Point(CInt(514 * ratio), CInt(238 * ratio))
        B_copy09.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_copy10.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_copy10.Location = New Point(CInt(514 * ratio), CInt(261 * ratio))
        B_copy10.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        ' B_paste01 to B_paste10 sit at x=236, one pixel past the title labels, which end at 58 +
        ' 177 = 235.
        B_paste01.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_paste01.Location = New Point(CInt(236 * ratio), CInt(54 * ratio))
        B_paste01.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_paste02.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_paste02.Location = New Point(CInt(236 * ratio), CInt(77 * ratio))
        B_paste02.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_paste03.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_paste03.Location = New Point(CInt(236 * ratio), CInt(100 * ratio))
        B_paste03.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_paste04.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_paste04.Location = New Point(CInt(236 * ratio), CInt(123 * ratio))
        B_paste04.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_paste05.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_paste05.Location = New Point(CInt(236 * ratio), CInt(146 * ratio))
        B_paste05.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_paste06.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_paste06.Location = New Point(CInt(236 * ratio), CInt(169 * ratio))
        B_paste06.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_paste07.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_paste07.Location = New Point(CInt(236 * ratio), CInt(192 * ratio))
        B_paste07.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_paste08.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_paste08.Location = New Point(CInt(236 * ratio), CInt(215 * ratio))
        B_paste08.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_paste09.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_paste09.Location = New Point(CInt(236 * ratio), CInt(238 * ratio))
        B_paste09.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_paste10.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_paste10.Location = New Point(CInt(236 * ratio), CInt(261 * ratio))
        B_paste10.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        ' The bottom strip is at y=287. B_alldelete starts at x=2 and is 87 wide. B_load (x=144)
        ' and B_save (x=191) are 45 wide each, so B_save ends at 236, and L_bin starts at 272.
        B_load.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_load.Location = New Point(CInt(144 * ratio), CInt(287 * ratio))
        B_load.Size = New Size(CInt(45 * ratio), CInt(22 * ratio))

        B_save.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_save.Location = New Point(CInt(191 * ratio), CInt(287 * ratio))
        B_save.Size = New Size(CInt(45 * ratio), CInt(22 * ratio))

        ' B_delete01 to B_delete10 form the x=22 column. At 35 wide they end at 57, one pixel
        ' before the title labels at 58.
        B_delete01.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_delete01.Location = New Point(CInt(22 * ratio), CInt(54 * ratio))
        B_delete01.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        ' B_delete03 is set before B_delete02. Each block assigns only its own control, so this
        ' order has no effect on the result.
        B_delete03.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_delete03.Location = New Point(CInt(22 * ratio), CInt(100 * ratio))
        B_delete03.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_delete02.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_delete02.Location = New Point(CInt(22 * ratio), CInt(77 * ratio))
        B_delete02.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_delete04.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_delete04.Location = New Point(CInt(22 * ratio), CInt(123 * ratio))
        B_delete04.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_delete05.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_delete05.Location = New Point(CInt(22 * ratio), CInt(146 * ratio))
        B_delete05.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_delete06.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_delete06.Location = New Point(CInt(22 * ratio), CInt(169 * ratio))
        B_delete06.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_delete07.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_delete07.Location = New Point(CInt(22 * ratio), CInt(192 * ratio))
        B_delete07.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_delete08.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_delete08.Location = New Point(CInt(22 * ratio), CInt(215 * ratio))
        B_delete08.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_delete09.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_delete09.Location = New Point(CInt(22 * ratio), CInt(238 * ratio))
        B_delete09.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        B_delete10.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_delete10.Location = New Point(CInt(22 * ratio), CInt(261 * ratio))
        B_delete10.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        ' B_alldelete starts at x=2, the same left margin used by L_main and the B_move buttons.
        B_alldelete.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_alldelete.Location = New Point(CInt(2 * ratio), CInt(287 * ratio))
        B_alldelete.Size = New Size(CInt(87 * ratio), CInt(22 * ratio))

        ' L_main is the widest control: 702 wide, running from x=2 to 704, just short of L_sign at
        ' 709. Its 12 pt font, 16.2 pt when scaled, is the largest in the layout.
        L_main.Font = New Font("ＭＳ ゴシック", 12 * ratio, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        L_main.Location = New Point(CInt(2 * ratio), CInt(25 * ratio))
        L_main.Size = New Size(CInt(702 * ratio), CInt(25 * ratio))

        ' L_sign is 25 tall to match L_main's row at y=25, while most controls in the layout are
        ' 22 tall.
        L_sign.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        L_sign.Location = New Point(CInt(709 * ratio), CInt(25 * ratio))
        L_sign.Size = New Size(CInt(51 * ratio), CInt(25 * ratio))

        L_digit.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        L_digit.Location = New Point(CInt(709 * ratio), CInt(52 * ratio))
        L_digit.Size = New Size(CInt(51 * ratio), CInt(22 * ratio))

        ' L_bin runs from x=272 to 723 (272 + 451), ending two pixels before B_copybin at 725.
        L_bin.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        L_bin.Location = New Point(CInt(272 * ratio), CInt(287 * ratio))
        L_bin.Size = New Size(CInt(451 * ratio), CInt(22 * ratio))

        ' L_oct, L_dec and L_hex share x=555 and width 168, so all three end at 723 like L_bin and
        ' line up against the x=725 copy keys. The readouts use regular weight, while the buttons
        ' are bold.
        L_oct.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        L_oct.Location = New Point(CInt(555 * ratio), CInt(264 * ratio))
        L_oct.Size = New Size(CInt(168 * ratio), CInt(22 * ratio))

        L_dec.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        L_dec.Location = New Point(CInt(555 * ratio), CInt(241 * ratio))
        L_dec.Size = New Size(CInt(168 * ratio), CInt(22 * ratio))

        L_hex.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        L_hex.Location = New Point(CInt(555 * ratio), CInt(218 * ratio))
        L_hex.Size = New Size(CInt(168 * ratio), CInt(22 * ratio))

        ' L_value01 to L_value10 start at x=308, one pixel past the L_scale column's end (272 + 35
        ' = 307), and use 9.75 pt.
        L_value01.Font = New Font("ＭＳ ゴシック", 9.75 * ratio, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        L_value01.Location = New Point(CInt(308 * ratio), CInt(54 * ratio))
        L_value01.Size = New Size(CInt(205 * ratio), CInt(22 * ratio))

        L_value02.Font = New Font("ＭＳ ゴシック", 9.75 * ratio, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        L_value02.Location = New Point(CInt(308 * ratio), CInt(77 * ratio))
        L_value02.Size = New Size(CInt(205 * ratio), CInt(22 * ratio))

        L_value03.Font = New Font("ＭＳ ゴシック", 9.75 * ratio, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        L_value03.Location = New Point(CInt(308 * ratio), CInt(100 * ratio))
        L_value03.Size = New Size(CInt(205 * ratio), CInt(22 * ratio))

        L_value04.Font = New Font("ＭＳ ゴシック", 9.75 * ratio, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        L_value04.Location = New Point(CInt(308 * ratio), CInt(123 * ratio))
        L_value04.Size = New Size(CInt(205 * ratio), CInt(22 * ratio))

        L_value05.Font = New Font("ＭＳ ゴシック", 9.75 * ratio, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        L_value05.Location = New Point(CInt(308 * ratio), CInt(146 * ratio))
        L_value05.Size = New Size(CInt(205 * ratio), CInt(22 * ratio))

        L_value06.Font = New Font("ＭＳ ゴシック", 9.75 * ratio, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        L_value06.Location = New Point(CInt(308 * ratio), CInt(169 * ratio))
        L_value06.Size = New Size(CInt(205 * ratio), CInt(22 * ratio))

        L_value07.Font = New Font("ＭＳ ゴシック", 9.75 * ratio, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        L_value07.Location = New Point(CInt(308 * ratio), CInt(192 * ratio))
        L_value07.Size = New Size(CInt(205 * ratio), CInt(22 * ratio))

        L_value08.Font = New Font("ＭＳ ゴシック", 9.75 * ratio, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        L_value08.Location = New Point(CInt(308 * ratio), CInt(215 * ratio))
        L_value08.Size = New Size(CInt(205 * ratio), CInt(22 * ratio))

        L_value09.Font = New Font("ＭＳ ゴシック", 9.75 * ratio, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        L_value09.Location = New Point(CInt(308 * ratio), CInt(238 * ratio))
        L_value09.Size = New Size(CInt(205 * ratio), CInt(22 * ratio))

        L_value10.Font = New Font("ＭＳ ゴシック", 9.75 * ratio, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        L_value10.Location = New Point(CInt(308 * ratio), CInt(261 * ratio))
        L_value10.Size = New Size(CInt(205 * ratio), CInt(22 * ratio))

        ' L_title01 to L_title10 fill x=58 to 235 on each list row, between the delete and paste
        ' columns.
        L_title01.Font = New Font("ＭＳ ゴシック", 9.75 * ratio, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        L_title01.Location = New Point(CInt(58 * ratio), CInt(54 * ratio))
        L_title01.Size = New Size(CInt(177 * ratio), CInt(22 * ratio))

        L_title02.Font = New Font("ＭＳ ゴシック", 9.75 * ratio, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        L_title02.Location = New Point(CInt(58 * ratio), CInt(77 * ratio))
        L_title02.Size = New Size(CInt(177 * ratio), CInt(22 * ratio))

        L_title03.Font = New Font("ＭＳ ゴシック", 9.75 * ratio, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        L_title03.Location = New Point(CInt(58 * ratio), CInt(100 * ratio))
        L_title03.Size = New Size(CInt(177 * ratio), CInt(22 * ratio))

        L_title04.Font = New Font("ＭＳ ゴシック", 9.75 * ratio, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        L_title04.Location = New Point(CInt(58 * ratio), CInt(123 * ratio))
        L_title04.Size = New Size(CInt(177 * ratio), CInt(22 * ratio))

        L_title05.Font = New Font("ＭＳ ゴシック", 9.75 * ratio, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        L_title05.Location = New Point(CInt(58 * ratio), CInt(146 * ratio))
        L_title05.Size = New Size(CInt(177 * ratio), CInt(22 * ratio))

        L_title06.Font = New Font("ＭＳ ゴシック", 9.75 * ratio, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        L_title06.Location = New Point(CInt(58 * ratio), CInt(169 * ratio))
        L_title06.Size = New Size(CInt(177 * ratio), CInt(22 * ratio))

        L_title07.Font = New Font("ＭＳ ゴシック", 9.75 * ratio, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        L_title07.Location = New Point(CInt(58 * ratio), CInt(192 * ratio))
        L_title07.Size = New Size(CInt(177 * ratio), CInt(22 * ratio))

        L_title08.Font = New Font("ＭＳ ゴシック", 9.75 * ratio, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        L_title08.Location = New Point(CInt(58 * ratio), CInt(215 * ratio))
        L_title08.Size = New Size(CInt(177 * ratio), CInt(22 * ratio))

        L_title09.Font = New Font("ＭＳ ゴシック", 9.75 * ratio, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        L_title09.Location = New Point(CInt(58 * ratio), CInt(238 * ratio))
        L_title09.Size = New Size(CInt(177 * ratio), CInt(22 * ratio))

        L_title10.Font = New Font("ＭＳ ゴシック", 9.75 * ratio, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        L_title10.Location = New Point(CInt(58 * ratio), CInt(261 * ratio))
        L_title10.Size = New Size(CInt(177 * ratio), CInt(22 * ratio))

        ' L_scale01 to L_scale10 sit at x=272 to 307 on each list row, between the paste column
        ' and the value labels. They use 9 pt regular weight.
        L_scale01.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        L_scale01.Location = New Point(CInt(272 * ratio), CInt(54 * ratio))
        L_scale01.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        L_scale02.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        L_scale02.Location = New Point(CInt(272 * ratio), CInt(77 * ratio))
        L_scale02.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        L_scale03.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        L_scale03.Location = New Point(CInt(272 * ratio), CInt(100 * ratio))
        L_scale03.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        L_scale04.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        L_scale04.Location = New Point(CInt(272 * ratio), CInt(123 * ratio))
        L_scale04.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        L_scale05.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        L_scale05.Location = New Point(CInt(272 * ratio), CInt(146 * ratio))
        L_scale05.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        L_scale06.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        L_scale06.Location = New Point(CInt(272 * ratio), CInt(169 * ratio))
        L_scale06.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        L_scale07.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        L_scale07.Location = New Point(CInt(272 * ratio), CInt(192 * ratio))
        L_scale07.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        L_scale08.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        L_scale08.Location = New Point(CInt(272 * ratio), CInt(215 * ratio))
        L_scale08.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        L_scale09.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        L_scale09.Location = New Point(CInt(272 * ratio), CInt(238 * ratio))
        L_scale09.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        L_scale10.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        L_scale10.Location = New Point(CInt(272 * ratio), CInt(261 * ratio))
        L_scale10.Size = New Size(CInt(35 * ratio), CInt(22 * ratio))

        ' L_main2 gets exactly the same font, location and size as L_main, so the two stay on top
        ' of each other at either ratio. A change to one of these blocks needs the same change to
        ' the other to keep them aligned.
        L_main2.Font = New Font("ＭＳ ゴシック", 12 * ratio, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        L_main2.Location = New Point(CInt(2 * ratio), CInt(25 * ratio))
        L_main2.Size = New Size(CInt(702 * ratio), CInt(25 * ratio))

        ' There are nine B_move buttons, one fewer than the ten list rows. They sit at x=2 and are
        ' 20 wide, ending at 22, where the delete column starts. Their tops are 62, 87, 110 and so
        ' on down to 248: the first step is 25 and the rest are 23. Each one therefore spans the
        ' boundary between two neighboring list rows; for example, 62 to 84 overlaps rows 54 and
        ' 77.
        B_move01.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_move01.Location = New Point(CInt(2 * ratio), CInt(62 * ratio))
        B_move01.Size = New Size(CInt(20 * ratio), CInt(22 * ratio))

        B_move02.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_move02.Location = New Point(CInt(2 * ratio), CInt(87 * ratio))
        B_move02.Size = New Size(CInt(20 * ratio), CInt(22 * ratio))

        B_move03.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_move03.Location = New Point(CInt(2 * ratio), CInt(110 * ratio))
        B_move03.Size = New Size(CInt(20 * ratio), CInt(22 * ratio))

        B_move04.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_move04.Location = New Point(CInt(2 * ratio), CInt(133 * ratio))
        B_move04.Size = New Size(CInt(20 * ratio), CInt(22 * ratio))

        B_move05.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_move05.Location = New Point(CInt(2 * ratio), CInt(156 * ratio))
        B_move05.Size = New Size(CInt(20 * ratio), CInt(22 * ratio))

        B_move06.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_move06.Location = New Point(CInt(2 * ratio), CInt(179 * ratio))
        B_move06.Size = New Size(CInt(20 * ratio), CInt(22 * ratio))

        B_move07.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_move07.Location = New Point(CInt(2 * ratio), CInt(202 * ratio))
        B_move07.Size = New Size(CInt(20 * ratio), CInt(22 * ratio))

        B_move08.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_move08.Location = New Point(CInt(2 * ratio), CInt(225 * ratio))
        B_move08.Size = New Size(CInt(20 * ratio), CInt(22 * ratio))

        B_move09.Font = New Font("ＭＳ ゴシック", 9 * ratio, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
        B_move09.Location = New Point(CInt(2 * ratio), CInt(248 * ratio))
        B_move09.Size = New Size(CInt(20 * ratio), CInt(22 * ratio))

        ' The base client area of 716x313 becomes 967x423 at 1.35 (966.6 and 422.55 rounded).
        Me.ClientSize = New Size(CInt(716 * ratio), CInt(313 * ratio))
        ' The form's own font stays at 8.25 pt for either ratio. Every control above is given its
        ' own font explicitly, so none of them depends on this one.
        Me.Font = New Font("ＭＳ ゴシック", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        ' The maximum and minimum are set to the same value, which pins the outer size at 780x350,
        ' or 1053x473 at 1.35 (1053.00002 and 472.500008 rounded). The user therefore cannot
        ' resize the window in either mode.
        Me.MaximumSize = New Size(CInt(780 * ratio), CInt(350 * ratio))
        Me.MinimumSize = New Size(CInt(780 * ratio), CInt(350 * ratio))
        ' Set the size too: when shrinking, Mono keeps the larger size it had instead of clamping it.
        Me.Size = Me.MinimumSize

    End Sub

End Class
