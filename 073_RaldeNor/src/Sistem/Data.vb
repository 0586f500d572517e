Namespace Sistem

    Public Class Data

        Public Shared Function Ziua(ByVal TheDate As Date) _
            As String

            ' The index order follows DayOfWeek, which numbers Sunday as 0.
            Dim intWeek(6) As String

            ' + sa initializam structura

            intWeek(0) = "Duminica"
            intWeek(1) = "Luni"
            intWeek(2) = "Marti"
            intWeek(3) = "Miercuri"
            intWeek(4) = "Joi"
            intWeek(5) = "Vineri"
            intWeek(6) = "Sambata"

            Return intWeek(TheDate.DayOfWeek)
        End Function

        Public Shared Function PrimaZiSaptamanaViitoare() As Date
            Dim DatCurenta As Date = Now
            ' Adds ((7 - DayOfWeek) Mod 7) + 1 days. A Wednesday (3) adds 5 and reaches the next
            ' Monday; a Monday adds 7; a Sunday adds 1.
            Return DateAdd(DateInterval.Weekday, ((7 - DatCurenta.DayOfWeek) Mod 7) + 1, Now)
        End Function

        '
        ' subrutina : InitializareCalendar
        ' descriere : initializeaza 3 combo boxuri : in primul avem luna, apoi Ziua, iar al treilea contine anul.
        '           : LunaCombo, ZiuaCombo, AnulCombo
        ' 
        Public Shared Sub InitializareCalendar(ByVal LunaCombo As ComboBox, ByVal ZiuaCombo As ComboBox, ByVal AnulCombo As ComboBox)
            Dim intI As Integer, ZileLuna As Integer, intAn As Integer
            Dim intLuna(11) As String

            intLuna(0) = "Ianuarie"
            intLuna(1) = "Februarie"
            intLuna(2) = "Martie"
            intLuna(3) = "Aprilie"
            intLuna(4) = "Mai"
            intLuna(5) = "Iunie"
            intLuna(6) = "Iulie"
            intLuna(7) = "August"
            intLuna(8) = "Septembrie"
            intLuna(9) = "Octombrie"
            intLuna(10) = "Noiembrie"
            intLuna(11) = "Decembrie"

            ' combo si atribuirea 
            With LunaCombo.Items
                .Clear()
                .AddRange(intLuna)
            End With

            ' anul : 
            intAn = Format(Now, "yyyy")
            With AnulCombo.Items
                .Clear()
                .Add(intAn)
                .Add(intAn + 1)
            End With
            ' The list holds the current year and the next one, and the current year is selected.
            AnulCombo.SelectedIndex = 0

            ' selectam luna 
            LunaCombo.SelectedIndex = Now.Month - 1

            ZiuaCombo.Items.Clear()

            ' February's length uses the current year, the one selected above.
            Select Case LunaCombo.SelectedIndex
                Case 0, 2, 4, 6, 7, 9, 11
                    ZileLuna = 31
                Case 3, 5, 8, 10
                    ZileLuna = 30
                Case 1
                    If Date.IsLeapYear(intAn) Then
                        ZileLuna = 29
                    Else
                        ZileLuna = 28
                    End If
            End Select

            For intI = 1 To ZileLuna
                ZiuaCombo.Items.Add(intI)
            Next

            ' Today's day always exists in the list, since the month shown is the current month.
            ZiuaCombo.Text = Now.Day


        End Sub

        '
        ' subrutina : ActualizareSelectieLuna
        ' descriere : actualizeaza calendarul aplicand diferenta de zile ce se disting in luna pentru care trebuie aplicat calendarul
        '           : ActualizareSelectieLuna(LunaCombo As ComboBox, ZiuaCombo As ComboBox)
        ' 
        Public Shared Sub ActualizareSelectieLuna( _
            ByVal LunaCombo As ComboBox, _
            ByVal ZiuaCombo As ComboBox, _
            ByVal intAn As Integer)

            Dim intI As Integer, intZileLuna As Integer

            ZiuaCombo.Items.Clear()

            ' With no month selected the index is -1, so no case matches and the day list stays
            ' empty.
            Select Case LunaCombo.SelectedIndex
                Case 0, 2, 4, 6, 7, 9, 11
                    intZileLuna = 31
                Case 3, 5, 8, 10
                    intZileLuna = 30
                Case 1
                    ' The leap-year test uses the year passed in, not the year shown in any combo.
                    If Date.IsLeapYear(intAn) Then
                        intZileLuna = 29
                    Else
                        intZileLuna = 28
                    End If
            End Select

            For intI = 1 To intZileLuna
                ZiuaCombo.Items.Add(intI)
            Next

            ' The day text is reset to today's day, or to the month's last day if the month is
            ' shorter, whatever was chosen before.
            ZiuaCombo.Text = If(intZileLuna > 0 AndAlso Now.Day > intZileLuna, intZileLuna, Now.Day)
        End Sub
    End Class
End Namespace
