' Supplies the cell text and the conditional styling for a Stimulsoft report class. Every value
' handler sets e.Value to one item turned into text by the report's ToString helper: a member of
' vnz, one of S1 to S14, S17, S18 or S20, or the engine's Line counter followed by a period. Every
' conditions handler belongs to a component that also has a value handler here, and both use the
' same index, so Sb4 styles the cell that shows S4. When its flag is true, a conditions handler
' gives the cell dark gray text on a Gainsboro fill, 6-point Arial, no border, and enables it;
' when the flag is false it changes nothing. The handlers keep no fields of their own and only
' read values that the engine and the rest of the class supply while the report renders.
Imports System
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components

Partial Public Class Listapontaj
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Styling rule for Text136, keyed on Sb20, the same index as the S20 value that
    ''' Text136__GetValue shows. The five changes are applied together or not at all, and a false
    ''' flag leaves every property of the cell as it already was.
    ''' </summary>
    Private Sub Text136_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Sb20 Then
            ' Text colour and fill are set through the IStiTextBrush and IStiBrush interfaces, so
            ' the sender must implement both; if it does not, DirectCast throws an
            ' InvalidCastException and rendering of this cell fails.
            DirectCast(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.DarkGray)
            DirectCast(sender, IStiBrush).Brush = New StiSolidBrush(Color.Gainsboro)
            ' ApplyFont is given StiConditionPermissions.All, so every part of the new font is
            ' allowed to replace the current one rather than a chosen subset.
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 6.0!), StiConditionPermissions.All)
            ' Setting the sides to None means a styled cell draws no border line on any side,
            ' whatever border it was designed with.
            DirectCast(sender, IStiBorder).Border.Side = StiBorderSides.None
            ' Enabled is forced to True so a styled cell is still rendered; this rule only changes
            ' the cell's look and never hides it.
            DirectCast(sender, StiComponent).Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Value for Text136: S20 as text. The sender is passed in so the conversion runs in the
    ''' context of this component, the same one that Text136_Conditions restyles.
    ''' </summary>
    Sub Text136__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, S20, True)
    End Sub

    ''' <summary>
    ''' Same styling as Text136, driven here by Sb17 and paired with S17 below. Text43 uses index 17
    ''' and Text41 uses index 18, so component numbers do not follow index order, and each pairing
    ''' has to be checked by its index.
    ''' </summary>
    Private Sub Text43_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Sb17 Then
            DirectCast(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.DarkGray)
            DirectCast(sender, IStiBrush).Brush = New StiSolidBrush(Color.Gainsboro)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 6.0!), StiConditionPermissions.All)
            DirectCast(sender, IStiBorder).Border.Side = StiBorderSides.None
            DirectCast(sender, StiComponent).Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Value for Text43: S17 as text, matching the Sb17 test above it.
    ''' </summary>
    Sub Text43__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, S17, True)
    End Sub

    ''' <summary>
    ''' Styling for Text41, keyed on Sb18; changing the flag here without changing S18 in
    ''' Text41__GetValue would style one value by another value's rule.
    ''' </summary>
    Private Sub Text41_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Sb18 Then
            DirectCast(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.DarkGray)
            DirectCast(sender, IStiBrush).Brush = New StiSolidBrush(Color.Gainsboro)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 6.0!), StiConditionPermissions.All)
            DirectCast(sender, IStiBorder).Border.Side = StiBorderSides.None
            DirectCast(sender, StiComponent).Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Value for Text41: S18 as text.
    ''' </summary>
    Sub Text41__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, S18, True)
    End Sub

    ''' <summary>
    ''' Row label made from the engine's Line counter with a literal period appended; on the third
    ''' row this yields "3.". The period is added after conversion, so it is always present even
    ''' when the number is formatted.
    ''' </summary>
    Sub Text8__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Line, True) & "."
    End Sub


    ''' <summary>
    ''' Text11 shows the FUNCTIE member of vnz. The vnz handlers from here on read one member each
    ''' and apply no styling rule.
    ''' </summary>
    Sub Text11__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, vnz.FUNCTIE, True)
    End Sub

    ''' <summary>
    ''' Text115 shows STR_ORELUC from vnz. Text115 to Text130 each map one vnz member to one
    ''' component, so moving a member between these handlers moves its value to another cell without
    ''' any change to the layout.
    ''' </summary>
    Sub Text115__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, vnz.STR_ORELUC, True)
    End Sub

    ''' <summary>
    ''' Text116 shows ORESUP_1; Text117 below shows ORESUP_2, so swapping the two members would swap
    ''' what those cells print.
    ''' </summary>
    Sub Text116__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, vnz.ORESUP_1, True)
    End Sub

    ''' <summary>
    ''' Text117 shows ORESUP_2 from vnz.
    ''' </summary>
    Sub Text117__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, vnz.ORESUP_2, True)
    End Sub

    ''' <summary>
    ''' Text118 shows ORENOAPTE from vnz.
    ''' </summary>
    Sub Text118__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, vnz.ORENOAPTE, True)
    End Sub

    ''' <summary>
    ''' Text119 and Text120 show SA and DU respectively, each converted on its own.
    ''' </summary>
    Sub Text119__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, vnz.SA, True)
    End Sub

    ''' <summary>
    ''' Text120 shows DU from vnz.
    ''' </summary>
    Sub Text120__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, vnz.DU, True)
    End Sub

    ''' <summary>
    ''' Text121 shows TORENELUC from vnz.
    ''' </summary>
    Sub Text121__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, vnz.TORENELUC, True)
    End Sub

    ''' <summary>
    ''' Text122 shows CAMP_IN from vnz.
    ''' </summary>
    Sub Text122__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, vnz.CAMP_IN, True)
    End Sub

    ''' <summary>
    ''' Text123 to Text125 show CO, BO and BP, in that component order.
    ''' </summary>
    Sub Text123__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, vnz.CO, True)
    End Sub

    ''' <summary>
    ''' Text124 shows BO from vnz.
    ''' </summary>
    Sub Text124__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, vnz.BO, True)
    End Sub

    ''' <summary>
    ''' Text125 shows BP from vnz.
    ''' </summary>
    Sub Text125__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, vnz.BP, True)
    End Sub

    ''' <summary>
    ''' Text126 shows AM from vnz.
    ''' </summary>
    Sub Text126__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, vnz.AM, True)
    End Sub

    ''' <summary>
    ''' Text127 shows CAMP_M from vnz.
    ''' </summary>
    Sub Text127__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, vnz.CAMP_M, True)
    End Sub

    ''' <summary>
    ''' Text128 and Text129 show SORE_CFP and SORE_NEMOTIV respectively.
    ''' </summary>
    Sub Text128__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, vnz.SORE_CFP, True)
    End Sub

    ''' <summary>
    ''' Text129 shows SORE_NEMOTIV from vnz.
    ''' </summary>
    Sub Text129__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, vnz.SORE_NEMOTIV, True)
    End Sub

   
    ''' <summary>
    ''' Text130 shows PRM from vnz.
    ''' </summary>
    Sub Text130__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, vnz.PRM, True)
    End Sub

    ''' <summary>
    ''' Text1 shows NUME from vnz.
    ''' </summary>
    Sub Text1__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, vnz.NUME, True)
    End Sub

    ''' <summary>
    ''' Text48 shows Z17 from vnz. The Z members run from Z17 to Z31, each in its own component;
    ''' from Text151 onward the component number rises by 4 for each step, so Text151 shows Z20 and
    ''' Text155 shows Z21.
    ''' </summary>
    Sub Text48__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, vnz.Z17, True)
    End Sub

    ''' <summary>
    ''' Text50 shows Z18.
    ''' </summary>
    Sub Text50__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, vnz.Z18, True)
    End Sub

    ''' <summary>
    ''' Text147 shows Z19.
    ''' </summary>
    Sub Text147__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, vnz.Z19, True)
    End Sub

    ''' <summary>
    ''' Text151 shows Z20, the first member of the step-by-4 run.
    ''' </summary>
    Sub Text151__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, vnz.Z20, True)
    End Sub

    ''' <summary>
    ''' Text155 shows Z21.
    ''' </summary>
    Sub Text155__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, vnz.Z21, True)
    End Sub

    ''' <summary>
    ''' Text159 shows Z22.
    ''' </summary>
    Sub Text159__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, vnz.Z22, True)
    End Sub

    ''' <summary>
    ''' Text163 shows Z23.
    ''' </summary>
    Sub Text163__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, vnz.Z23, True)
    End Sub

    ''' <summary>
    ''' Text167 shows Z24.
    ''' </summary>
    Sub Text167__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, vnz.Z24, True)
    End Sub

    ''' <summary>
    ''' Text171 shows Z25.
    ''' </summary>
    Sub Text171__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, vnz.Z25, True)
    End Sub

    ''' <summary>
    ''' Text175 shows Z26.
    ''' </summary>
    Sub Text175__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, vnz.Z26, True)
    End Sub

    ''' <summary>
    ''' Text179 shows Z27.
    ''' </summary>
    Sub Text179__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, vnz.Z27, True)
    End Sub

    ''' <summary>
    ''' Text183 shows Z28.
    ''' </summary>
    Sub Text183__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, vnz.Z28, True)
    End Sub

    ''' <summary>
    ''' Text187 shows Z29.
    ''' </summary>
    Sub Text187__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, vnz.Z29, True)
    End Sub

    ''' <summary>
    ''' Text191 shows Z30.
    ''' </summary>
    Sub Text191__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, vnz.Z30, True)
    End Sub

    ''' <summary>
    ''' Text195 shows Z31, the last member of the Z run.
    ''' </summary>
    Sub Text195__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, vnz.Z31, True)
    End Sub

   
    ''' <summary>
    ''' Same row label as Text8: Line plus a period. Both components read the same counter, so on
    ''' any given row they print the same number, and a change to one label's format does not carry
    ''' over to the other.
    ''' </summary>
    Sub Text199__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, Line, True) & "."
    End Sub

    ''' <summary>
    ''' Styling for Text161, keyed on Sb1 and paired with S1. From here on each index from 1 to 14
    ''' has its own component: 161, 162, 165, 173, 174, 177, 178, 181, 182, 185, 186, 189, 190 and
    ''' 193 in that order.
    ''' </summary>
    Private Sub Text161_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Sb1 Then
            DirectCast(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.DarkGray)
            DirectCast(sender, IStiBrush).Brush = New StiSolidBrush(Color.Gainsboro)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 6.0!), StiConditionPermissions.All)
            DirectCast(sender, IStiBorder).Border.Side = StiBorderSides.None
            DirectCast(sender, StiComponent).Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Value for Text161: S1 as text.
    ''' </summary>
    Sub Text161__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, S1, True)
    End Sub

    ''' <summary>
    ''' Styling for Text162, keyed on Sb2; the cell keeps its designed look when Sb2 is false.
    ''' </summary>
    Private Sub Text162_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Sb2 Then
            DirectCast(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.DarkGray)
            DirectCast(sender, IStiBrush).Brush = New StiSolidBrush(Color.Gainsboro)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 6.0!), StiConditionPermissions.All)
            DirectCast(sender, IStiBorder).Border.Side = StiBorderSides.None
            DirectCast(sender, StiComponent).Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Value for Text162: S2 as text.
    ''' </summary>
    Sub Text162__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, S2, True)
    End Sub

    ''' <summary>
    ''' Styling for Text165, keyed on Sb3.
    ''' </summary>
    Private Sub Text165_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Sb3 Then
            DirectCast(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.DarkGray)
            DirectCast(sender, IStiBrush).Brush = New StiSolidBrush(Color.Gainsboro)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 6.0!), StiConditionPermissions.All)
            DirectCast(sender, IStiBorder).Border.Side = StiBorderSides.None
            DirectCast(sender, StiComponent).Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Value for Text165: S3 as text.
    ''' </summary>
    Sub Text165__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, S3, True)
    End Sub
    ''' <summary>
    ''' Styling for Text173, keyed on Sb4. The component number jumps from 165 to 173 while the
    ''' index goes from 3 to 4.
    ''' </summary>
    Private Sub Text173_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Sb4 Then
            DirectCast(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.DarkGray)
            DirectCast(sender, IStiBrush).Brush = New StiSolidBrush(Color.Gainsboro)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 6.0!), StiConditionPermissions.All)
            DirectCast(sender, IStiBorder).Border.Side = StiBorderSides.None
            DirectCast(sender, StiComponent).Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Value for Text173: S4 as text.
    ''' </summary>
    Sub Text173__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, S4, True)
    End Sub
    ''' <summary>
    ''' Styling for Text174, keyed on Sb5.
    ''' </summary>
    Private Sub Text174_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Sb5 Then
            DirectCast(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.DarkGray)
            DirectCast(sender, IStiBrush).Brush = New StiSolidBrush(Color.Gainsboro)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 6.0!), StiConditionPermissions.All)
            DirectCast(sender, IStiBorder).Border.Side = StiBorderSides.None
            DirectCast(sender, StiComponent).Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Value for Text174: S5 as text.
    ''' </summary>
    Sub Text174__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, S5, True)
    End Sub

    ''' <summary>
    ''' Styling for Text177, keyed on Sb6.
    ''' </summary>
    Private Sub Text177_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Sb6 Then
            DirectCast(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.DarkGray)
            DirectCast(sender, IStiBrush).Brush = New StiSolidBrush(Color.Gainsboro)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 6.0!), StiConditionPermissions.All)
            DirectCast(sender, IStiBorder).Border.Side = StiBorderSides.None
            DirectCast(sender, StiComponent).Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Value for Text177: S6 as text.
    ''' </summary>
    Sub Text177__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, S6, True)
    End Sub

    ''' <summary>
    ''' Styling for Text178, keyed on Sb7.
    ''' </summary>
    Private Sub Text178_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Sb7 Then
            DirectCast(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.DarkGray)
            DirectCast(sender, IStiBrush).Brush = New StiSolidBrush(Color.Gainsboro)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 6.0!), StiConditionPermissions.All)
            DirectCast(sender, IStiBorder).Border.Side = StiBorderSides.None
            DirectCast(sender, StiComponent).Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Value for Text178: S7 as text.
    ''' </summary>
    Sub Text178__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, S7, True)
    End Sub
    ''' <summary>
    ''' Styling for Text181, keyed on Sb8.
    ''' </summary>
    Private Sub Text181_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Sb8 Then
            DirectCast(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.DarkGray)
            DirectCast(sender, IStiBrush).Brush = New StiSolidBrush(Color.Gainsboro)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 6.0!), StiConditionPermissions.All)
            DirectCast(sender, IStiBorder).Border.Side = StiBorderSides.None
            DirectCast(sender, StiComponent).Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Value for Text181: S8 as text.
    ''' </summary>
    Sub Text181__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, S8, True)
    End Sub

    ''' <summary>
    ''' Styling for Text182, keyed on Sb9.
    ''' </summary>
    Private Sub Text182_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Sb9 Then
            DirectCast(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.DarkGray)
            DirectCast(sender, IStiBrush).Brush = New StiSolidBrush(Color.Gainsboro)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 6.0!), StiConditionPermissions.All)
            DirectCast(sender, IStiBorder).Border.Side = StiBorderSides.None
            DirectCast(sender, StiComponent).Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Value for Text182: S9 as text.
    ''' </summary>
    Sub Text182__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, S9, True)
    End Sub

    ''' <summary>
    ''' Styling for Text185, keyed on Sb10.
    ''' </summary>
    Private Sub Text185_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Sb10 Then
            DirectCast(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.DarkGray)
            DirectCast(sender, IStiBrush).Brush = New StiSolidBrush(Color.Gainsboro)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 6.0!), StiConditionPermissions.All)
            DirectCast(sender, IStiBorder).Border.Side = StiBorderSides.None
            DirectCast(sender, StiComponent).Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Value for Text185: S10 as text.
    ''' </summary>
    Sub Text185__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, S10, True)
    End Sub

    ''' <summary>
    ''' Styling for Text186, keyed on Sb11.
    ''' </summary>
    Private Sub Text186_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Sb11 Then
            DirectCast(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.DarkGray)
            DirectCast(sender, IStiBrush).Brush = New StiSolidBrush(Color.Gainsboro)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 6.0!), StiConditionPermissions.All)
            DirectCast(sender, IStiBorder).Border.Side = StiBorderSides.None
            DirectCast(sender, StiComponent).Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Value for Text186: S11 as text.
    ''' </summary>
    Sub Text186__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, S11, True)
    End Sub

    ''' <summary>
    ''' Styling for Text189, keyed on Sb12.
    ''' </summary>
    Private Sub Text189_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Sb12 Then
            DirectCast(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.DarkGray)
            DirectCast(sender, IStiBrush).Brush = New StiSolidBrush(Color.Gainsboro)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 6.0!), StiConditionPermissions.All)
            DirectCast(sender, IStiBorder).Border.Side = StiBorderSides.None
            DirectCast(sender, StiComponent).Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Value for Text189: S12 as text.
    ''' </summary>
    Sub Text189__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, S12, True)
    End Sub

    ''' <summary>
    ''' Styling for Text190, keyed on Sb13.
    ''' </summary>
    Private Sub Text190_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Sb13 Then
            DirectCast(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.DarkGray)
            DirectCast(sender, IStiBrush).Brush = New StiSolidBrush(Color.Gainsboro)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 6.0!), StiConditionPermissions.All)
            DirectCast(sender, IStiBorder).Border.Side = StiBorderSides.None
            DirectCast(sender, StiComponent).Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Value for Text190: S13 as text.
    ''' </summary>
    Sub Text190__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, S13, True)
    End Sub

    ''' <summary>
    ''' Styling for Text193, keyed on Sb14, the highest index in the run starting at Text161.
    ''' </summary>
    Private Sub Text193_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Sb14 Then
            DirectCast(sender, IStiTextBrush).TextBrush = New StiSolidBrush(Color.DarkGray)
            DirectCast(sender, IStiBrush).Brush = New StiSolidBrush(Color.Gainsboro)
            StiConditionHelper.ApplyFont(sender, New Font("Arial", 6.0!), StiConditionPermissions.All)
            DirectCast(sender, IStiBorder).Border.Side = StiBorderSides.None
            DirectCast(sender, StiComponent).Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Value for Text193: S14 as text, which ends the pairing of Text193_Conditions with its value.
    ''' </summary>
    Sub Text193__GetValue(sender As Object, e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.ToString(sender, S14, True)
    End Sub

  
End Class
