' Compares two values for sorting: numeric text comes before other text, numbers compare by value
' and other text by String.Compare.
Namespace Sistem
    Public Class Sortare
        Public Shared Function CompareEx(ByVal s1 As Object, ByVal s2 As Object) As Integer
            Try
                Dim st1, st2 As String
                st1 = s1 : st2 = s2
                If (s1 = s2) Then
                    Return 0
                Else
                    Dim blnst1IsNumeric, blnst2IsNumeric As Boolean

                    blnst1IsNumeric = IsNumeric(st1)
                    blnst2IsNumeric = IsNumeric(st2)

                    ' Numbers compare by value, so "10" sorts after "9", unlike plain text order.
                    If (blnst1IsNumeric = True) And (blnst2IsNumeric = True) Then
                        If Double.Parse(s1) > Double.Parse(s2) Then
                            Return 1
                        ElseIf Double.Parse(s1) < Double.Parse(s2) Then
                            Return -1
                        Else
                            Return 0
                        End If
                    Else
                        ' A numeric value always sorts before a non-numeric one: "5" against "abc"
                        ' returns -1.
                        If (blnst1IsNumeric = True And blnst2IsNumeric = False) Then
                            Return -1
                        ElseIf (blnst1IsNumeric = False And blnst2IsNumeric = True) Then
                            Return 1
                        Else
                            Return [String].Compare(CStr(s1), CStr(s2))
                        End If
                    End If
                End If
            Catch ex As System.Exception
                ' On a conversion error the exception is printed and the pair counts as equal.
                System.Console.WriteLine(ex.ToString)
            End Try
            Return 0
        End Function
    End Class
End Namespace
