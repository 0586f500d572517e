' Supplies the display values and conditional styling for text components of the Listapontaj
' Stimulsoft report, which inherits StiReport so every handler can call its ToString helper. Each
' __GetValue handler writes one value into e.Value: a fixed label string, a field read from vnz,
' or a report member such as S15, formatted through ToString(sender, value, True). The _Conditions
' handlers restyle the component passed as sender when their test holds. Two of them grey out
' their box and keep it enabled, while the others disable a label and its value box when a vnz
' field equals 0. Label and value handlers come in pairs that test the same field, so both halves
' of a line are hidden together, and one end-of-render handler swaps the value source of Text44.
Partial Public Class Listapontaj
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Restyles the sender only while Sb15 is true: dark gray text on a Gainsboro fill, 6 pt Arial,
    ''' no border. Nothing is reset when Sb15 is false, so the component keeps whatever style and
    ''' Enabled state it already had. The explicit Enabled = True makes the box render even if its
    ''' Enabled flag was cleared before this ran.
    ''' </summary>
    Private Sub Text194_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Sb15 Then
            ' sender is cast to IStiTextBrush, IStiBrush, IStiBorder and StiComponent in turn, and
            ' CType throws InvalidCastException for any object that is not all of these. This
            ' handler therefore only fits text components.
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Gainsboro)
            ' StiConditionPermissions.All lets the condition apply every part of the new font, so
            ' both the face and the 6 pt size replace the design-time font.
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 6.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Shows S15 through the inherited ToString helper. Text194_Conditions changes only how this
    ''' box looks, never the value it holds.
    ''' </summary>
    Public Sub Text194__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, S15, True)
    End Sub

    ''' <summary>
    ''' Same grey styling as Text194_Conditions, but keyed on Sb16. Edit the two together if both
    ''' boxes are meant to look alike in the same state.
    ''' </summary>
    Private Sub Text197_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Sb16 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Gainsboro)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 6.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Value for the box styled by Text197_Conditions, read from S16.
    ''' </summary>
    Public Sub Text197__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, S16, True)
    End Sub

    ''' <summary>
    ''' Text200 through Text214 read vnz.IS17 through vnz.IS31 in order, so the field index is the
    ''' component number minus 183: Text201 gives IS18 and Text214 gives IS31.
    ''' </summary>
    Public Sub Text201__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.IS18, True)
    End Sub

    Public Sub Text202__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.IS19, True)
    End Sub

    Public Sub Text203__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.IS20, True)
    End Sub

    ''' <summary>
    ''' Text200 appears below Text203 but follows the same rule, 200 − 183 = 17, hence IS17. The
    ''' order of handlers in the file has no effect on where their values show.
    ''' </summary>
    Public Sub Text200__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.IS17, True)
    End Sub

    Public Sub Text204__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.IS21, True)
    End Sub

    Public Sub Text205__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.IS22, True)
    End Sub

    Public Sub Text206__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.IS23, True)
    End Sub

    Public Sub Text207__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.IS24, True)
    End Sub

    Public Sub Text208__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.IS25, True)
    End Sub

    Public Sub Text209__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.IS26, True)
    End Sub

    Public Sub Text210__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.IS27, True)
    End Sub

    Public Sub Text211__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.IS28, True)
    End Sub

    Public Sub Text212__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.IS29, True)
    End Sub

    Public Sub Text213__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.IS30, True)
    End Sub

    Public Sub Text214__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.IS31, True)
    End Sub

    ''' <summary>
    ''' Numbering restarts here: Text215 through Text230 read vnz.IS1 through vnz.IS16, an offset of
    ''' 214, so Text223 gives IS9. Together with the block above, IS1 to IS31 are each shown exactly
    ''' once.
    ''' </summary>
    Public Sub Text215__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.IS1, True)
    End Sub

    Public Sub Text216__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.IS2, True)
    End Sub

    Public Sub Text217__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.IS3, True)
    End Sub

    Public Sub Text218__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.IS4, True)
    End Sub

    Public Sub Text219__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.IS5, True)
    End Sub

    Public Sub Text220__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.IS6, True)
    End Sub

    Public Sub Text221__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.IS7, True)
    End Sub

    Public Sub Text222__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.IS8, True)
    End Sub

    Public Sub Text223__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.IS9, True)
    End Sub

    Public Sub Text224__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.IS10, True)
    End Sub

    Public Sub Text225__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.IS11, True)
    End Sub

    Public Sub Text226__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.IS12, True)
    End Sub

    Public Sub Text227__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.IS13, True)
    End Sub

    Public Sub Text228__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.IS14, True)
    End Sub

    Public Sub Text229__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.IS15, True)
    End Sub

    Public Sub Text230__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.IS16, True)
    End Sub

    ''' <summary>
    ''' Text84 and Text28 read vnz.Z1 and vnz.Z2. The Z sequence then continues from Text144 in
    ''' steps of four component numbers.
    ''' </summary>
    Public Sub Text84__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.Z1, True)
    End Sub

    Public Sub Text28__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.Z2, True)
    End Sub

    ''' <summary>
    ''' Text131 reads vnz.LP. It sits among the Z handlers only in file order and is not part of the
    ''' step-of-four numbering.
    ''' </summary>
    Public Sub Text131__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.LP, True)
    End Sub

    ''' <summary>
    ''' From Text144 on, the component number rises by 4 for each Z index. Text144 is Z3, and
    ''' Text196 = 144 + 4 × (16 − 3) gives Z16.
    ''' </summary>
    Public Sub Text144__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.Z3, True)
    End Sub

    Public Sub Text148__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.Z4, True)
    End Sub

    Public Sub Text152__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.Z5, True)
    End Sub

    Public Sub Text156__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.Z6, True)
    End Sub

    Public Sub Text160__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.Z7, True)
    End Sub

    Public Sub Text164__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.Z8, True)
    End Sub

    Public Sub Text168__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.Z9, True)
    End Sub

    Public Sub Text172__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.Z10, True)
    End Sub

    Public Sub Text176__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.Z11, True)
    End Sub

    Public Sub Text180__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.Z12, True)
    End Sub

    Public Sub Text184__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.Z13, True)
    End Sub

    Public Sub Text188__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.Z14, True)
    End Sub

    Public Sub Text192__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.Z15, True)
    End Sub

    Public Sub Text196__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.Z16, True)
    End Sub

    ''' <summary>
    ''' Disables the label when vnz.Z_CASAT is 0, and Enabled = False keeps it off the rendered
    ''' page. The red 8 pt Arial style is applied first. When the field is non-zero, nothing is
    ''' touched and the label keeps its designed style. Text20_Conditions runs the same test on the
    ''' matching value box, so the label and its number appear or vanish together.
    ''' </summary>
    Private Sub Text17_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If vnz.Z_CASAT = 0 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Fixed label text. Whether it prints is decided by Text17_Conditions, not here.
    ''' </summary>
    Public Sub Text17__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Zile casatorie:"
    End Sub

    ''' <summary>
    ''' Must test the same field and value as Text17_Conditions. If the two tests drift apart, a
    ''' label could print without its number, or a number without its label.
    ''' </summary>
    Private Sub Text20_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If vnz.Z_CASAT = 0 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text20__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Z_CASAT is both shown here and tested by the Text17 and Text20 conditions, so a zero is
        ' not printed: both boxes are disabled instead.
        e.Value = ToString(sender, vnz.Z_CASAT, True)
    End Sub

    ''' <summary>
    ''' Same hide-on-zero rule as the Z_CASAT pair, keyed on vnz.ORELP for the label Text25 and its
    ''' value box Text29.
    ''' </summary>
    Private Sub Text25_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If vnz.ORELP = 0 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text25__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Literal label paired with Text29. It is hidden when vnz.ORELP is 0.
        e.Value = "O.liber platit:"
    End Sub

    ''' <summary>
    ''' Mirror of Text25_Conditions. Keep the two tests identical.
    ''' </summary>
    Private Sub Text29_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If vnz.ORELP = 0 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text29__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Example: ORELP = 0 disables both Text25 and Text29. ORELP = 4 leaves both untouched, so
        ' the label and the formatted 4 print side by side.
        e.Value = ToString(sender, vnz.ORELP, True)
    End Sub

    ''' <summary>
    ''' Unlike the paired fields, vnz.MARCA is not tested for zero before it is shown.
    ''' </summary>
    Public Sub Text37__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.MARCA, True)
    End Sub

    ''' <summary>
    ''' Third hide-on-zero pair, keyed on vnz.ORE_SOMTEH for the label Text49 and its value box
    ''' Text52.
    ''' </summary>
    Private Sub Text49_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If vnz.ORE_SOMTEH = 0 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text49__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "O.som.tehnic:"
    End Sub

    ''' <summary>
    ''' Must match Text49_Conditions so that the label and its value stay in sync.
    ''' </summary>
    Private Sub Text52_Conditions(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If vnz.ORE_SOMTEH = 0 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), Stimulsoft.Report.Components.StiConditionPermissions.All)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' A zero in ORE_SOMTEH is not printed, because Text52_Conditions disables this box whenever
    ''' the field is 0.
    ''' </summary>
    Public Sub Text52__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, vnz.ORE_SOMTEH, True)
    End Sub

    ''' <summary>
    ''' Fixed text. No condition in this class changes its style or visibility.
    ''' </summary>
    Public Sub Text54__GetValue(ByVal sender As System.Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Intocmit,"
    End Sub

    ''' <summary>
    ''' Runs when Lista_pontajWordsToEnd finishes rendering and replaces Text44's value getter with
    ''' Text44_GetValue_End, so any later evaluation of Text44 goes through that method instead. The
    ''' cast requires Text44 to be an StiSimpleText; otherwise CType throws InvalidCastException.
    ''' </summary>
    Public Sub Lista_pontajWordsToEnd__EndRender(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CType(Text44, Stimulsoft.Report.Components.StiSimpleText).SetText(New Stimulsoft.Report.Components.StiGetValue(AddressOf Text44_GetValue_End))
    End Sub

End Class
