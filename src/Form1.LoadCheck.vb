' Validates a text value against one of three rules picked by chktype1 and reports through its
' Boolean result. In rule 3, True means the value breaks a limit for the number base named in
' chktype2. Option Compare Text makes every string comparison here case-insensitive, so lower-case
' hex digits and base names also match. The lengths and characters that rule 3 accepts depend on
' whether apl_version equals "Ver3_3_0_0". The digit checks write each character into wk_str2,
' which is not local, so its earlier value is overwritten.
Option Compare Text
Option Explicit On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Libs "
    ''' <summary>
    ''' A chktype1 other than 1, 2 or 3 enters no branch, so the function ends without a Return and
    ''' yields False, the Boolean default.
    ''' </summary>
    Private Function evbefen_loadcheck(ByVal chkdata As String, _
                                    ByVal chktype1 As Integer, _
                                    ByVal chktype2 As String) As Boolean

        Dim i As Integer
        If chktype1 = 1 Then
            ' Rule 1 returns True only for strings longer than 24 characters, so a 24-character
            ' value gives False.
            If chkdata.Length <= 24 Then
                Return False
            End If
            Return True
        ElseIf chktype1 = 2 Then
            ' An empty slot keeps an empty base.
            If chkdata = "" Or chkdata = "HEX" Or chkdata = "DEC" Or chkdata = "OCT" Then
                Return False
            End If
            Return True
        ElseIf chktype1 = 3 Then
            ' An empty value gives False before chktype2 is examined, so empty input passes even
            ' when the base is unknown.
            If chkdata = "" Then
                Return False
            End If
            Select Case chktype2
                Case "HEX"
                    ' With Ver3_3_0_0, up to 19 characters are allowed and spaces count as valid;
                    ' otherwise the limit is 16 and spaces are rejected. For example, "1a2B"
                    ' passes (False) because comparisons ignore case, while "1G" returns True when
                    ' it reaches G.
                    If apl_version = "Ver3_3_0_0" Then
                        If chkdata.Length > 19 Then
                            Return True
                        End If
                        For i = 0 To chkdata.Length - 1
                            wk_str2 = chkdata.Substring(i, 1)
                            If (wk_str2 >= "0" And wk_str2 <= "9") Or _
                               (wk_str2 >= "A" And wk_str2 <= "F") Or _
                                wk_str2 = " " Then
                            Else
                                Return True
                            End If
                        Next i
                    Else
                        If chkdata.Length > 16 Then
                            Return True
                        End If
                        For i = 0 To chkdata.Length - 1
                            wk_str2 = chkdata.Substring(i, 1)
                            If (wk_str2 >= "0" And wk_str2 <= "9") Or _
                               (wk_str2 >= "A" And wk_str2 <= "F") Then
                            Else
                                Return True
                            End If
                        Next i
                    End If
                    Return False
                Case "DEC"
                    ' LastIndexOf > 0 rejects a minus anywhere but the first position: "12-3"
                    ' gives 2 and returns True, while "-12" gives 0 and moves on.
                    If chkdata.LastIndexOf("-") > 0 Then
                        Return True
                    End If
                    If chkdata.StartsWith(".") Then
                        Return True
                    End If
                    ' Differing first and last positions mean the dot appears two or more times;
                    ' with no dot both are -1 and the check passes.
                    If chkdata.IndexOf(".") <> chkdata.LastIndexOf(".") Then
                        Return True
                    End If
                    If chkdata.IndexOf("-") <> chkdata.LastIndexOf("-") Then
                        Return True
                    End If
                    ' A leading minus allows one extra character: 27 versus 26 under Ver3_3_0_0,
                    ' and 21 versus 20 otherwise. Only that version also accepts commas among the
                    ' characters.
                    If apl_version = "Ver3_3_0_0" Then
                        If chkdata.StartsWith("-") Then
                            If chkdata.Length > 27 Then
                                Return True
                            End If
                        Else
                            If chkdata.Length > 26 Then
                                Return True
                            End If
                        End If
                        For i = 0 To chkdata.Length - 1
                            wk_str2 = chkdata.Substring(i, 1)
                            If (wk_str2 >= "0" And wk_str2 <= "9") Or _
                                wk_str2 = "-" Or _
                                wk_str2 = "." Or _
                                wk_str2 = "," Then
                            Else
                                Return True
                            End If
                        Next i
                    Else
                        If chkdata.StartsWith("-") Then
                            If chkdata.Length > 21 Then
                                Return True
                            End If
                        Else
                            If chkdata.Length > 20 Then
                                Return True
                            End If
                        End If
                        For i = 0 To chkdata.Length - 1
                            wk_str2 = chkdata.Substring(i, 1)
                            If (wk_str2 >= "0" And wk_str2 <= "9") Or _
                                wk_str2 = "-" Or _
                                wk_str2 = "." Then
                            Else
                                Return True
                            End If
                        Next i
                    End If
                    Return False
                Case "OCT"
                    If apl_version = "Ver3_3_0_0" Then
                        ' A leading 1 likewise raises the length limit by one, to 27/26 under
                        ' Ver3_3_0_0 and 21/20 otherwise. Only that version accepts spaces among
                        ' the digits 0 to 7.
                        If chkdata.StartsWith("1") Then
                            If chkdata.Length > 27 Then
                                Return True
                            End If
                        Else
                            If chkdata.Length > 26 Then
                                Return True
                            End If
                        End If
                        For i = 0 To chkdata.Length - 1
                            wk_str2 = chkdata.Substring(i, 1)
                            If (wk_str2 >= "0" And wk_str2 <= "7") Or _
                                wk_str2 = " " Then
                            Else
                                Return True
                            End If
                        Next i
                    Else
                        If chkdata.StartsWith("1") Then
                            If chkdata.Length > 21 Then
                                Return True
                            End If
                        Else
                            If chkdata.Length > 20 Then
                                Return True
                            End If
                        End If
                        For i = 0 To chkdata.Length - 1
                            wk_str2 = chkdata.Substring(i, 1)
                            If (wk_str2 >= "0" And wk_str2 <= "7") Then
                            Else
                                Return True
                            End If
                        Next i
                    End If
                    Return False
                ' Any other base named in chktype2 rejects non-empty data.
                Case Else
                    Return True
            End Select
        End If

    End Function
#End Region

End Class
