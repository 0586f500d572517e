''' <summary>
''' Builds and fills a Stimulsoft report that prints one cashier disposition per row of the wtbl
''' table, worded as a payment or a receipt according to varTip. The constructor builds the whole
''' layout, then the caller assigns the public fields and varTip, supplies wtbl data and renders.
''' While rendering, Data1 repeats Panel1 for each wtbl row and GroupHeaderBand1 breaks groups on
''' EXEMPLAR. Each text's GetValue handler reads a public field or a column of the current row, and
''' dates and amounts pass through that text's TextFormat. Panel2's BeforePrint handler drops the
''' beneficiary block when varTip is 1, and Guid references pin the page-level lines and signature
''' grid to point primitives inside Panel1.
''' </summary>
Public Class Chitanta
    Inherits Stimulsoft.Report.StiReport
	
	''' <summary>
	''' These public fields share their names with the dictionary variables registered in
	''' InitializeComponent, and all start as "". The GetValue handlers read the fields, so the
	''' caller must assign them before the report renders.
	''' </summary>
	Public var_densoc As String
	''' <summary>
	''' Read by Text65, which prints it beside the "C.I.F.:" label (Text66) on the row at y 0.28 of
	''' Panel1.
	''' </summary>
	Public var_cf As String
	''' <summary>
	''' Read by Text64, which prints it after the "Nr.Reg.Com.:" label (Text63) on the row at y
	''' 0.46.
	''' </summary>
	Public var_NrReg As String
    ''' <summary>
    ''' wLoc, wSediu and wJud feed Text130, Text131 and Text134 in the unit header block. wTotSumaW
    ''' feeds Text147, which sits after "adica " on the amount row.
    ''' </summary>
    Public wLoc As String, wSediu As String, wJud As String, wTotSumaW As String
    ''' <summary>
    ''' wAmPrimitDela is printed in bold by Text70 on the "Numele si prenumele :" row at y 1.35, in
    ''' a box 5.49 inches wide.
    ''' </summary>
    Public wAdresaClient As String, wAmPrimitDela As String
    Public varBeldeDorSubsol As String
    ''' <summary>
    ''' Keep to 0 or 1. The titles and labels test for 0, so any nonzero value prints receipt
    ''' wording. Panel2_Conditions hides the payee block only on exactly 1.
    ''' </summary>
    Public varTip As Byte '0 - dispozitie de plata ; 1 - dispozitie de incasare

    ''' <summary>
    ''' InitializeComponent builds every band, text and data column and attaches each GetValue and
    ''' BeforePrint handler. Fields assigned after New are read only at render time.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
    End Sub

    ''' <summary>
    ''' Group value for GroupHeaderBand1: rows of wtbl are grouped by the EXEMPLAR column.
    ''' </summary>
    Public Sub GroupHeaderBand1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        ' A new group starts whenever this value differs from the previous row's value. The band
        ' is 0.13 inch high and has no child components, so it adds a break and a little space but
        ' prints nothing itself.
        e.Value = wtbl.EXEMPLAR
    End Sub

    Public Sub Text119__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Unitatea:"
    End Sub

    Public Sub Text120__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Text120 is bold 9 pt and 3.29 inches wide, on the same row as the "Unitatea:" label
        ' (Text119) at y 0.1.
        e.Value = ToString(sender, var_densoc, True)
    End Sub

    Public Sub Text129__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Sediul:"
    End Sub

    Public Sub Text130__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Text130 and Text131 stack at y 0.65 and y 0.78, both at x 0.71, so wLoc and wSediu print
        ' as two lines under the single "Sediul:" label.
        e.Value = ToString(sender, wLoc, True)
    End Sub

    Public Sub Text131__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wSediu, True)
    End Sub

    Public Sub Text133__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Judetul:"
    End Sub

    Public Sub Text134__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Text134 is 1.29 inches wide, noticeably narrower than the other header values.
        e.Value = ToString(sender, wJud, True)
    End Sub

    Public Sub Text143__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Text143 prints beside the "Functia :" label (Text112) on the row at y 1.55.
        e.Value = Me.Text143.TextFormat.Format(CheckExcelValue(sender, wtbl.FUNCTIA))
    End Sub

    Public Sub Text147__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Amount row, left to right: "Suma :" at x 0.06, the formatted SUMA from x 0.49 to 1.40,
        ' "adica " at 1.44, and this value from 1.76. Text147's number format has group separators
        ' turned off.
        e.Value = Me.Text147.TextFormat.Format(CheckExcelValue(sender, wTotSumaW))
    End Sub

    ''' <summary>
    ''' Prints "DISPOZITIE DE PLATA CATRE CASIERIE" for varTip 0 and "DISPOZITIE INCASARE DE LA
    ''' CASIERIE" otherwise. The spaces in the outer literals separate the words, because the IIF
    ''' strings carry none.
    ''' </summary>
    Public Sub Text109__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "DISPOZITIE " & ToString(sender, IIF(varTip = 0, "DE PLATA CATRE", "INCASARE DE LA"), True) & " CASIERIE"
    End Sub

    Public Sub Text110__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Data"
    End Sub

    Public Sub Text111__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Numele si prenumele :"
    End Sub

    Public Sub Text112__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Functia :"
    End Sub

    Public Sub Text114__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "adica "
    End Sub

    ''' <summary>
    ''' Gives "Scopul platii :" for varTip 0 and "Scopul incasarii :" otherwise.
    ''' </summary>
    Public Sub Text117__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Scopul " & ToString(sender, IIF(varTip = 0, "platii", "incasarii"), True) & " :"
    End Sub

    ''' <summary>
    ''' Header date in dd/MM/yyyy form. Text20 and Text18 format the same DATA column the same way,
    ''' so all dates on one voucher agree.
    ''' </summary>
    Public Sub Text122__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text122.TextFormat.Format(CheckExcelValue(sender, wtbl.DATA))
    End Sub

    Public Sub Text74__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Suma :"
    End Sub

    ''' <summary>
    ''' Voucher number. NR_ACT is a string and is printed as stored, with no numeric formatting.
    ''' </summary>
    Public Sub Text59__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.NR_ACT, True)
    End Sub

    Public Sub Text63__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nr.Reg.Com.:"
    End Sub

    Public Sub Text64__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Text64 starts at x 0.76, slightly right of the other header values at 0.71, because its
        ' label (Text63) is 0.72 inches wide.
        e.Value = ToString(sender, var_NrReg, True)
    End Sub

    Public Sub Text65__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, var_cf, True)
    End Sub

    Public Sub Text66__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "C.I.F.:"
    End Sub

    Public Sub Text70__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' CheckExcelValue wraps the value before Text70's TextFormat formats it, the same route
        ' the date and amount texts take.
        e.Value = Me.Text70.TextFormat.Format(CheckExcelValue(sender, wAmPrimitDela))
    End Sub

    ''' <summary>
    ''' Text72 has word wrap on, so long EXPLICATII text breaks into lines inside its 4.81 inch wide
    ''' box.
    ''' </summary>
    Public Sub Text72__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.EXPLICATII, True)
    End Sub

    ''' <summary>
    ''' Amount in the top block, with '.' as the decimal mark, 2 decimals and a space between groups
    ''' of 3, so 1234567.5 prints as "1 234 567.50". Text19 and Text17 print the same SUMA with ','
    ''' between groups instead.
    ''' </summary>
    Public Sub Text75__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text75.TextFormat.Format(CheckExcelValue(sender, wtbl.SUMA))
    End Sub

    Public Sub Text57__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Nr."
    End Sub

    ''' <summary>
    ''' Same payment/receipt switch as Text109, without the DISPOZITIE and CASIERIE words, followed
    ''' by two spaces.
    ''' </summary>
    Public Sub Text1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(varTip = 0, "PLATA CATRE", "INCASARE DE LA"), True) & "  "
    End Sub

    Public Sub Text2__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Semnaturi :"
    End Sub

    Public Sub Text3__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Conducatorul unitatii :"
    End Sub

    Public Sub Text4__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Viza de control financiar-preventiv :"
    End Sub

    Public Sub Text5__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Compartiment financiar-contabil :"
    End Sub

    ''' <summary>
    ''' Cashier box copy of SUMA, with ',' as the thousands separator: 1234567.5 prints as
    ''' "1,234,567.50".
    ''' </summary>
    Public Sub Text19__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text19.TextFormat.Format(CheckExcelValue(sender, wtbl.SUMA))
    End Sub

    Public Sub Text20__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Cashier box date beside the "Data :" label (Text13) at x 5.04. Text20 is 0.72 inches
        ' wide, the same as Text122 and Text18.
        e.Value = Me.Text20.TextFormat.Format(CheckExcelValue(sender, wtbl.DATA))
    End Sub

    Public Sub Text11__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Casier :"
    End Sub

    ''' <summary>
    ''' Gives "Platit suma de :" for varTip 0 and "Incasat suma de :" otherwise.
    ''' </summary>
    Public Sub Text12__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(varTip = 0, "Platit", "Incasat"), True) & " suma de :"
    End Sub

    Public Sub Text13__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Data :"
    End Sub

    Public Sub Text14__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Semnatura :"
    End Sub

    ''' <summary>
    ''' Panel2's BeforePrint handler. On receipts it disables the beneficiary block (Text6 to
    ''' Text21) and makes it transparent and borderless, so none of it prints. For any other value
    ''' the panel keeps its designer settings, which are transparent, borderless and enabled.
    ''' </summary>
    Private Sub Panel2_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If (varTip = 1) Then
            ' The component is reached through sender and the IStiBrush, IStiBorder and
            ' StiComponent interfaces rather than through Me.Panel2, so the change lands on
            ' whichever component raised BeforePrint.
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            ' Disabling the panel also keeps its children Text6 to Text21 from printing. Nothing
            ' in this handler sets Enabled back to True.
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text6__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Date suplimentare privind beneficiarul sumei :"
    End Sub

    Public Sub Text7__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Actul de identitate :"
    End Sub

    Public Sub Text8__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Label for Text17, the beneficiary copy of SUMA, on the row at y 0.45 of Panel2.
        e.Value = "Am primit suma de :"
    End Sub

    Public Sub Text9__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Data :"
    End Sub

    Public Sub Text10__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "Semnatura :"
    End Sub

    Public Sub Text15__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Beneficiary name at x 1.17, y 0.14 of Panel2, just under the bold heading Text6.
        e.Value = ToString(sender, wtbl.DEN_CF, True)
    End Sub

    Public Sub Text16__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' BI_SERIA (Text16, x 1.18, 0.41 wide) and BI_NR (Text21, x 1.59) touch end to end, so the
        ' series and number read as one identity document field after "Actul de identitate :".
        e.Value = ToString(sender, wtbl.BI_SERIA, True)
    End Sub

    ''' <summary>
    ''' Beneficiary copy of SUMA, formatted like Text19. It lives in Panel2, so it is not printed on
    ''' receipts.
    ''' </summary>
    Public Sub Text17__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text17.TextFormat.Format(CheckExcelValue(sender, wtbl.SUMA))
    End Sub

    Public Sub Text18__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = Me.Text18.TextFormat.Format(CheckExcelValue(sender, wtbl.DATA))
    End Sub

    Public Sub Text21__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.BI_NR, True)
    End Sub

    Public Sub Text22__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        ' Gray italic marker at y 2.89 of Panel1, just under the dashed line
        ' HorizontalLinePrimitive1 at y 2.88 and level with the top of Panel2 at 2.92.
        e.Value = "(verso)"
    End Sub

    ''' <summary>
    ''' Gray italic line under the voucher. It stays blank while varBeldeDorSubsol keeps its ""
    ''' default.
    ''' </summary>
    Public Sub Text28__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, varBeldeDorSubsol, True)
    End Sub

    ''' <summary>
    ''' Typed view of the "wtbl" table. The name given to MyBase.New must match
    ''' Data1.DataSourceName. Each property reads its column by name, so the names must also match
    ''' the columns added to wtbl.Columns.
    ''' </summary>
    Public Class wtblDataSource
		Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        Public Sub New()
            MyBase.New("wtbl", "wtbl")
        End Sub
		
		''' <summary>
		''' Every getter converts through StiReport.ChangeType to its declared type. The column
		''' types added in InitializeComponent2 (Long, String, Date, Decimal, Int32) must stay in
		''' step with these properties.
		''' </summary>
		Public Overridable ReadOnly Property ID() As Long
			Get
				Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ID"), GetType(Long), True), Long)
			End Get
		End Property
		Public Overridable ReadOnly Property ID_CF() As Long
			Get
				Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("ID_CF"), GetType(Long), True), Long)
			End Get
		End Property
		Public Overridable ReadOnly Property NR_ACT() As String
			Get
				' Used only by Text59, so it keeps leading zeros or letters exactly as stored.
				Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("NR_ACT"), GetType(String), True), String)
			End Get
		End Property
		Public Overridable ReadOnly Property DATA() As Date
			Get
				' Read three times per row, by Text122, Text20 and Text18.
				Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DATA"), GetType(Date), True), Date)
			End Get
		End Property
		Public Overridable ReadOnly Property SUMA() As Decimal
			Get
				' Read three times per row, by Text75, Text19 and Text17, which use two different
				' number formats.
				Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("SUMA"), GetType(Decimal), True), Decimal)
			End Get
		End Property
		Public Overridable ReadOnly Property DEN_CF() As String
			Get
				' Read by Text15 inside Panel2, so on receipts it is not printed.
				Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DEN_CF"), GetType(String), True), String)
			End Get
		End Property
		Public Overridable ReadOnly Property BI_SERIA() As String
			Get
				Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("BI_SERIA"), GetType(String), True), String)
			End Get
		End Property
        Public Overridable ReadOnly Property BI_NR() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("BI_NR"), GetType(String), True), String)
            End Get
        End Property
		Public Overridable ReadOnly Property FUNCTIA() As String
			Get
				' Read by Text143 on the "Functia :" row.
				Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("FUNCTIA"), GetType(String), True), String)
			End Get
		End Property
        Public Overridable ReadOnly Property EXPLICATII() As String
            Get
                ' Read by Text72, the only text here with word wrap enabled.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("EXPLICATII"), GetType(String), True), String)
            End Get
        End Property
		''' <summary>
		''' EXEMPLAR is the value GroupHeaderBand1 groups on.
		''' </summary>
		Public Overridable ReadOnly Property EXEMPLAR() As Int32
			Get
				Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("EXEMPLAR"), GetType(Int32), True), Int32)
			End Get
		End Property
		
	End Class
#Region " StiReport Designer generated code - do not modify"
        ''' <summary>
        ''' Page1 is 8.27 by 11.69 inches, which is A4, with 0.39 inch margins on every side.
        ''' </summary>
        Public Page1 As Stimulsoft.Report.Components.StiPage
        ''' <summary>
        ''' Sits at y 0.15 of the page, above Data1 at 0.58.
        ''' </summary>
        Public GroupHeaderBand1 As Stimulsoft.Report.Components.StiGroupHeaderBand
        ''' <summary>
        ''' Each wtbl row prints a 4.5 inch band. Page1 leaves 11.69 - 2 x 0.39 = 10.91 inches of
        ''' printable height, enough for two bands plus their 0.13 inch group headers (2 x 4.63 =
        ''' 9.26) but not for three (13.89).
        ''' </summary>
        Public Data1 As Stimulsoft.Report.Components.StiDataBand
        ''' <summary>
        ''' Panel1 is 7.33 by 4.08 inches at offset (0.13, 0.05) in Data1, so its top left lands at
        ''' page (0.13, 0.63). All the page-level shapes below are placed by that offset.
        ''' </summary>
        Public Panel1 As Stimulsoft.Report.Components.StiPanel
        ''' <summary>
        ''' Text119 to Text134, with Text63 to Text66, form the unit header block at top left:
        ''' labels at x 0.06 and values from about x 0.71.
        ''' </summary>
        Public Text119 As Stimulsoft.Report.Components.StiText
        Public Text120 As Stimulsoft.Report.Components.StiText
        Public Text129 As Stimulsoft.Report.Components.StiText
        Public Text130 As Stimulsoft.Report.Components.StiText
        Public Text131 As Stimulsoft.Report.Components.StiText
        Public Text133 As Stimulsoft.Report.Components.StiText
        Public Text134 As Stimulsoft.Report.Components.StiText
        Public Text143 As Stimulsoft.Report.Components.StiText
        Public Text147 As Stimulsoft.Report.Components.StiText
        ''' <summary>
        ''' The title is 3.3 inches wide at x 4, on the right of the header. Text59 ("Nr." row at y
        ''' 0.37) and Text122 ("Data" row at y 0.53) sit under it at x 5.55.
        ''' </summary>
        Public Text109 As Stimulsoft.Report.Components.StiText
        Public Text110 As Stimulsoft.Report.Components.StiText
        Public Text111 As Stimulsoft.Report.Components.StiText
        Public Text112 As Stimulsoft.Report.Components.StiText
        Public Text114 As Stimulsoft.Report.Components.StiText
        Public Text117 As Stimulsoft.Report.Components.StiText
        Public Text122 As Stimulsoft.Report.Components.StiText
        Public Text74 As Stimulsoft.Report.Components.StiText
        Public Text59 As Stimulsoft.Report.Components.StiText
        Public Text63 As Stimulsoft.Report.Components.StiText
        Public Text64 As Stimulsoft.Report.Components.StiText
        Public Text65 As Stimulsoft.Report.Components.StiText
        Public Text66 As Stimulsoft.Report.Components.StiText
        Public Text70 As Stimulsoft.Report.Components.StiText
        Public Text72 As Stimulsoft.Report.Components.StiText
        Public Text75 As Stimulsoft.Report.Components.StiText
        Public Text57 As Stimulsoft.Report.Components.StiText
        ''' <summary>
        ''' A 6.69 inch wide bold line at y 1.14, between the header block and the name row.
        ''' </summary>
        Public Text1 As Stimulsoft.Report.Components.StiText
        Public Text2 As Stimulsoft.Report.Components.StiText
        ''' <summary>
        ''' The signature labels sit at y 2.44 in the three cells of the signature box. Text3 spans
        ''' x 0.4 to 1.51 (left of the divider at 1.86), Text4 spans 2.55 to 4.42 (between 1.86 and
        ''' 4.87), and Text5 starts at 5.39 (right of 4.87).
        ''' </summary>
        Public Text3 As Stimulsoft.Report.Components.StiText
        Public Text4 As Stimulsoft.Report.Components.StiText
        Public Text5 As Stimulsoft.Report.Components.StiText
        Public Text19 As Stimulsoft.Report.Components.StiText
        Public Text20 As Stimulsoft.Report.Components.StiText
        ''' <summary>
        ''' Text11 to Text14 form the cashier block at x 5.04, on the right of Panel2 (which ends at
        ''' x 4.96). Because it is outside Panel2, it prints on payments and receipts alike.
        ''' </summary>
        Public Text11 As Stimulsoft.Report.Components.StiText
        Public Text12 As Stimulsoft.Report.Components.StiText
        Public Text13 As Stimulsoft.Report.Components.StiText
        Public Text14 As Stimulsoft.Report.Components.StiText
        ''' <summary>
        ''' Panel2 holds Text6 to Text21, the beneficiary details. It is the only component switched
        ''' off for receipts.
        ''' </summary>
        Public Panel2 As Stimulsoft.Report.Components.StiPanel
        ''' <summary>
        ''' Panel2's children use coordinates relative to Panel2 at (0.08, 2.92) in Panel1, so Text6
        ''' at y 0 lands at y 2.92 of Panel1.
        ''' </summary>
        Public Text6 As Stimulsoft.Report.Components.StiText
        Public Text7 As Stimulsoft.Report.Components.StiText
        Public Text8 As Stimulsoft.Report.Components.StiText
        Public Text9 As Stimulsoft.Report.Components.StiText
        Public Text10 As Stimulsoft.Report.Components.StiText
        Public Text15 As Stimulsoft.Report.Components.StiText
        Public Text16 As Stimulsoft.Report.Components.StiText
        Public Text17 As Stimulsoft.Report.Components.StiText
        Public Text18 As Stimulsoft.Report.Components.StiText
        Public Text21 As Stimulsoft.Report.Components.StiText
        ''' <summary>
        ''' Lies outside Panel2, so "(verso)" still prints on receipts.
        ''' </summary>
        Public Text22 As Stimulsoft.Report.Components.StiText
        ''' <summary>
        ''' Sits at y 4.04, the same height as HorizontalLine16, the voucher's bottom line.
        ''' </summary>
        Public Text28 As Stimulsoft.Report.Components.StiText
        ''' <summary>
        ''' Top edge of the voucher, from x 0.04 to 0.04 + 7.27 = 7.31 in Panel1. The vertical
        ''' anchor points use those same x values.
        ''' </summary>
        Public HorizontalLine25 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        ''' <summary>
        ''' StartPointPrimitive42 at (0.04, 0.08) and EndPointPrimitive35 at (0.04, 4.03) mark the
        ''' left edge. In page coordinates that is x 0.04 + 0.13 = 0.17 and height 4.03 - 0.08 =
        ''' 3.95, which matches VerticalLine7's rectangle.
        ''' </summary>
        Public StartPointPrimitive42 As Stimulsoft.Report.Components.StiStartPointPrimitive
        Public EndPointPrimitive35 As Stimulsoft.Report.Components.StiEndPointPrimitive
        ''' <summary>
        ''' StartPointPrimitive46 at (7.31, 0.08) and EndPointPrimitive40 at (7.31, 4.04) mark the
        ''' right edge. VerticalLine10 sits at page x 7.31 + 0.13 = 7.44 with height 4.04 - 0.08 =
        ''' 3.96.
        ''' </summary>
        Public StartPointPrimitive46 As Stimulsoft.Report.Components.StiStartPointPrimitive
        ''' <summary>
        ''' The rectangle anchors run from (0.09, 2.44) to (7.27, 2.83), a box 7.18 by 0.39. Adding
        ''' Panel1's page offset (0.13, 0.63) gives (0.22, 3.07), RectanglePrimitive1's design
        ''' position.
        ''' </summary>
        Public StartPointPrimitive1 As Stimulsoft.Report.Components.StiStartPointPrimitive
        Public EndPointPrimitive1 As Stimulsoft.Report.Components.StiEndPointPrimitive
        ''' <summary>
        ''' The dividers' anchors are at x 1.86 and x 4.87, from y 2.44 to 2.83. Plus 0.13, these
        ''' give VerticalLinePrimitive1 at page x 1.99 and VerticalLinePrimitive2 at 5.00.
        ''' </summary>
        Public StartPointPrimitive2 As Stimulsoft.Report.Components.StiStartPointPrimitive
        Public StartPointPrimitive3 As Stimulsoft.Report.Components.StiStartPointPrimitive
        ''' <summary>
        ''' Bottom edge of the voucher at y 4.04, drawn in dark gray (ARGB 255, 70, 70, 70) like
        ''' VerticalLine10 and the dashed separator.
        ''' </summary>
        Public HorizontalLine16 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Public EndPointPrimitive40 As Stimulsoft.Report.Components.StiEndPointPrimitive
        Public EndPointPrimitive2 As Stimulsoft.Report.Components.StiEndPointPrimitive
        Public EndPointPrimitive3 As Stimulsoft.Report.Components.StiEndPointPrimitive
        ''' <summary>
        ''' Dashed line at y 2.88 that separates the signature area from the Panel2 and cashier area
        ''' below it.
        ''' </summary>
        Public HorizontalLinePrimitive1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        ''' <summary>
        ''' VerticalLine7's Guid is the ReferenceToGuid of StartPointPrimitive42 and
        ''' EndPointPrimitive35 inside Panel1. Those points place the line for each rendered
        ''' voucher, so the Guid and both references must change together. The same pairing holds
        ''' for VerticalLine10 with StartPointPrimitive46 and EndPointPrimitive40.
        ''' </summary>
        Public VerticalLine7 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Public VerticalLine10 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
        ''' <summary>
        ''' RectanglePrimitive1 draws the signature boxes and is tied by Guid to
        ''' StartPointPrimitive1 and EndPointPrimitive1. VerticalLinePrimitive1 and
        ''' VerticalLinePrimitive2 are tied the same way to points 2 and 3. These shapes sit on
        ''' Page1, while their anchors sit in Panel1.
        ''' </summary>
        Public RectanglePrimitive1 As Stimulsoft.Report.Components.StiRectanglePrimitive
        Public VerticalLinePrimitive1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Public VerticalLinePrimitive2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark
        ''' <summary>
        ''' Created with default settings and assigned as the report's PrinterSettings in
        ''' InitializeComponent2.
        ''' </summary>
        Public Chitanta_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings
        ''' <summary>
        ''' Row source for Data1. It is created first in InitializeComponent and added to
        ''' DataSources after its columns are defined.
        ''' </summary>
        Public wtbl As wtblDataSource
        Private Sub InitializeComponent()
            Me.wtbl = New wtblDataSource
            Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_densoc", "var_densoc", "", GetType(String), "", False, False, False))
            Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_cf", "var_cf", "", GetType(String), "", False, False, False))
            Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_NrReg", "var_NrReg", "", GetType(String), "", False, False, False))
            Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wLoc", "wLoc", "", GetType(String), "", False, False, False))
            Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wSediu", "wSediu", "", GetType(String), "", False, False, False))
            Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wJud", "wJud", "", GetType(String), "", False, False, False))
            Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wTotSumaW", "wTotSumaW", "", GetType(String), "", False, False, False))
            Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wAdresaClient", "wAdresaClient", "", GetType(String), "", False, False, False))
            Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wAmPrimitDela", "wAmPrimitDela", "", GetType(String), "", False, False, False))
            Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "varBeldeDorSubsol", "varBeldeDorSubsol", "", GetType(String), "", False, False, False))
            Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "varTip", "varTip", "", GetType(Byte), "0", False, False, False))
            Me.NeedsCompiling = False
            Me.var_densoc = ""
            Me.var_cf = ""
            Me.var_NrReg = ""
            Me.wLoc = ""
            Me.wSediu = ""
            Me.wJud = ""
            Me.wTotSumaW = ""
            Me.wAdresaClient = ""
            Me.wAmPrimitDela = ""
            Me.varBeldeDorSubsol = ""
            Me.varTip = 0
            Me.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2
            Me.PreviewSettings = 29823103
            Me.ReferencedAssemblies = New String() {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.Xml.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Report.Dll"}
            Me.ReportAlias = "Dispozitie"
            Me.ReportChanged = New Date(2018, 11, 23, 13, 26, 39, 0)
            Me.ReportCreated = New Date(2012, 2, 18, 22, 14, 39, 0)
            Me.ReportFile = "D:\quarivo\contab_app\reports\disp.mrt"
            Me.ReportGuid = "e2557d359d08456cbe87f25c88cbdc25"
            Me.ReportName = "Chitanta"
            Me.ReportUnit = Stimulsoft.Report.StiReportUnitType.Inches
            Me.ReportVersion = "2011.1.904"
            Me.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.VB
            Me.Page1 = New Stimulsoft.Report.Components.StiPage
            Me.Page1.Guid = "17cef103144b454bb0619c1195095ffb"
            Me.Page1.Name = "Page1"
            Me.Page1.PageHeight = 11.69
            Me.Page1.PageWidth = 8.27
            Me.Page1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 2, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Page1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.GroupHeaderBand1 = New Stimulsoft.Report.Components.StiGroupHeaderBand
            Me.GroupHeaderBand1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.15, 7.49, 0.13)
            AddHandler Me.GroupHeaderBand1.GetValue, New Stimulsoft.Report.Events.StiValueEventHandler(AddressOf Me.GroupHeaderBand1__GetValue)
            Me.GroupHeaderBand1.Name = "GroupHeaderBand1"
            Me.GroupHeaderBand1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.GroupHeaderBand1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.GroupHeaderBand1.Guid = Nothing
            Me.GroupHeaderBand1.Interaction = Nothing
            Me.Data1 = New Stimulsoft.Report.Components.StiDataBand
            Me.Data1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.58, 7.49, 4.5)
            Me.Data1.DataSourceName = "wtbl"
            Me.Data1.Guid = "d231eb53cbc6410b9825b7b2030022d6"
            Me.Data1.Name = "Data1"
            Me.Data1.Sort = New String() {"ASC", "POZ"}
            Me.Data1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Data1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Data1.BusinessObjectGuid = Nothing
            Me.Panel1 = New Stimulsoft.Report.Components.StiPanel
            Me.Panel1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.13, 0.05, 7.33, 4.08)
            Me.Panel1.Guid = "a351fe0f7d134ec1a7d96034ed646e58"
            Me.Panel1.Name = "Panel1"
            Me.Panel1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Panel1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text119 = New Stimulsoft.Report.Components.StiText
            Me.Text119.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 0.1, 0.64, 0.2)
            Me.Text119.Guid = "02c3ce3cd58b4335914564619bdcdf8c"
            Me.Text119.Name = "Text119"
            AddHandler CType(Me.Text119, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text119__GetValue)
            Me.Text119.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text119.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text119.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text119.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Text119.Interaction = Nothing
            Me.Text119.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text119.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text119.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text120 = New Stimulsoft.Report.Components.StiText
            Me.Text120.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.71, 0.1, 3.29, 0.21)
            Me.Text120.Guid = "80bc95d1153e44148af235592469c8b9"
            Me.Text120.Name = "Text120"
            AddHandler CType(Me.Text120, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text120__GetValue)
            Me.Text120.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text120.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text120.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text120.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold)
            Me.Text120.Interaction = Nothing
            Me.Text120.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text120.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text120.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text129 = New Stimulsoft.Report.Components.StiText
            Me.Text129.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 0.65, 0.48, 0.2)
            Me.Text129.Guid = "5813c5b353c74a1e8bfab3e0058f5032"
            Me.Text129.Name = "Text129"
            AddHandler CType(Me.Text129, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text129__GetValue)
            Me.Text129.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text129.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text129.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text129.Font = New System.Drawing.Font("Arial", 8.0!)
            Me.Text129.Interaction = Nothing
            Me.Text129.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text129.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text129.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text130 = New Stimulsoft.Report.Components.StiText
            Me.Text130.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.71, 0.65, 2.58, 0.21)
            Me.Text130.Guid = "fbb1b8c471894dc8bc2d0a4cc7c38cbc"
            Me.Text130.Name = "Text130"
            AddHandler CType(Me.Text130, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text130__GetValue)
            Me.Text130.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text130.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text130.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text130.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Text130.Interaction = Nothing
            Me.Text130.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text130.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text130.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text131 = New Stimulsoft.Report.Components.StiText
            Me.Text131.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.71, 0.78, 2.6, 0.2)
            Me.Text131.Guid = "22d9e28ba53b41ee94e3f75466d49034"
            Me.Text131.Name = "Text131"
            AddHandler CType(Me.Text131, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text131__GetValue)
            Me.Text131.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text131.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text131.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text131.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Text131.Interaction = Nothing
            Me.Text131.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text131.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text131.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text133 = New Stimulsoft.Report.Components.StiText
            Me.Text133.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 0.92, 0.56, 0.2)
            Me.Text133.Guid = "45c206ff09ca482a86d830e412bd8fc8"
            Me.Text133.Name = "Text133"
            AddHandler CType(Me.Text133, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text133__GetValue)
            Me.Text133.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text133.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text133.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text133.Font = New System.Drawing.Font("Arial", 8.0!)
            Me.Text133.Interaction = Nothing
            Me.Text133.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text133.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text133.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text134 = New Stimulsoft.Report.Components.StiText
            Me.Text134.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.71, 0.92, 1.29, 0.19)
            Me.Text134.Guid = "f654bdefb70845a58c2c1e5dff306d0e"
            Me.Text134.Name = "Text134"
            AddHandler CType(Me.Text134, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text134__GetValue)
            Me.Text134.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text134.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text134.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text134.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Text134.Interaction = Nothing
            Me.Text134.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text134.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text134.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text143 = New Stimulsoft.Report.Components.StiText
            Me.Text143.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.59, 1.55, 1.36, 0.2)
            Me.Text143.Guid = "3e34708e5af1439880b7584885298471"
            Me.Text143.Name = "Text143"
            AddHandler CType(Me.Text143, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text143__GetValue)
            Me.Text143.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text143.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text143.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text143.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Text143.Interaction = Nothing
            Me.Text143.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text143.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text143.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("dd/MM/yyyy", " ")
            Me.Text143.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text147 = New Stimulsoft.Report.Components.StiText
            Me.Text147.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.76, 1.77, 4.24, 0.2)
            Me.Text147.Guid = "ed13d506db444d3b8332e7fdb5a8e982"
            Me.Text147.Name = "Text147"
            AddHandler CType(Me.Text147, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text147__GetValue)
            Me.Text147.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text147.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text147.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text147.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Text147.Interaction = Nothing
            Me.Text147.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text147.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text147.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, False, False, " ")
            Me.Text147.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text109 = New Stimulsoft.Report.Components.StiText
            Me.Text109.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4, 0.14, 3.3, 0.2)
            Me.Text109.Guid = "43f5c6214c7046ca984bcffdab34e372"
            Me.Text109.Name = "Text109"
            AddHandler CType(Me.Text109, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text109__GetValue)
            Me.Text109.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text109.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text109.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text109.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Text109.Interaction = Nothing
            Me.Text109.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text109.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text109.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text110 = New Stimulsoft.Report.Components.StiText
            Me.Text110.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.2, 0.53, 0.34, 0.2)
            Me.Text110.Guid = "e0b8139bcdaf4f079b38b5b6c53a39cb"
            Me.Text110.Name = "Text110"
            AddHandler CType(Me.Text110, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text110__GetValue)
            Me.Text110.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text110.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text110.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text110.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Text110.Interaction = Nothing
            Me.Text110.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text110.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text110.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text111 = New Stimulsoft.Report.Components.StiText
            Me.Text111.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 1.35, 1.19, 0.2)
            Me.Text111.Guid = "3fb7146889ea4b8893a2ed34183af5da"
            Me.Text111.Name = "Text111"
            AddHandler CType(Me.Text111, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text111__GetValue)
            Me.Text111.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text111.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text111.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text111.Font = New System.Drawing.Font("Arial", 8.0!)
            Me.Text111.Interaction = Nothing
            Me.Text111.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text111.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text111.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text112 = New Stimulsoft.Report.Components.StiText
            Me.Text112.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 1.55, 0.51, 0.2)
            Me.Text112.Guid = "416e67b46e0c46c9bd6fc372593ab263"
            Me.Text112.Name = "Text112"
            AddHandler CType(Me.Text112, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text112__GetValue)
            Me.Text112.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text112.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text112.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text112.Font = New System.Drawing.Font("Arial", 8.0!)
            Me.Text112.Interaction = Nothing
            Me.Text112.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text112.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text112.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text114 = New Stimulsoft.Report.Components.StiText
            Me.Text114.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.44, 1.77, 0.3, 0.2)
            Me.Text114.Guid = "ac4d9eea2be94fa4a20c994628c974f9"
            Me.Text114.Name = "Text114"
            AddHandler CType(Me.Text114, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text114__GetValue)
            Me.Text114.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text114.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text114.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text114.Font = New System.Drawing.Font("Arial", 8.0!)
            Me.Text114.Interaction = Nothing
            Me.Text114.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text114.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text114.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text117 = New Stimulsoft.Report.Components.StiText
            Me.Text117.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 1.96, 0.99, 0.2)
            Me.Text117.Guid = "e44f3b088014477297e026e50af800b8"
            Me.Text117.Name = "Text117"
            AddHandler CType(Me.Text117, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text117__GetValue)
            Me.Text117.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text117.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text117.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text117.Font = New System.Drawing.Font("Arial", 8.0!)
            Me.Text117.Interaction = Nothing
            Me.Text117.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text117.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text117.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text122 = New Stimulsoft.Report.Components.StiText
            Me.Text122.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.55, 0.53, 0.72, 0.2)
            Me.Text122.Guid = "cd09e55de9244c0ba31ab04f826867ad"
            Me.Text122.Name = "Text122"
            AddHandler CType(Me.Text122, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text122__GetValue)
            Me.Text122.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text122.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text122.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text122.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Text122.Interaction = Nothing
            Me.Text122.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text122.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text122.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("dd/MM/yyyy", " ")
            Me.Text122.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text74 = New Stimulsoft.Report.Components.StiText
            Me.Text74.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 1.77, 0.42, 0.2)
            Me.Text74.Guid = "00f1270f81f34351ac976490b503eccb"
            Me.Text74.Name = "Text74"
            AddHandler CType(Me.Text74, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text74__GetValue)
            Me.Text74.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text74.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text74.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text74.Font = New System.Drawing.Font("Arial", 8.0!)
            Me.Text74.Interaction = Nothing
            Me.Text74.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text74.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text74.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text59 = New Stimulsoft.Report.Components.StiText
            Me.Text59.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.55, 0.36, 1.06, 0.2)
            Me.Text59.Guid = "2a97a617a6434dcdab9d412f57431578"
            Me.Text59.Name = "Text59"
            AddHandler CType(Me.Text59, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text59__GetValue)
            Me.Text59.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text59.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text59.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text59.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Text59.Interaction = Nothing
            Me.Text59.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text59.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text59.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text63 = New Stimulsoft.Report.Components.StiText
            Me.Text63.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 0.46, 0.72, 0.2)
            Me.Text63.Guid = "a3e1f83b0e8d436a99f36d56af1ab046"
            Me.Text63.Name = "Text63"
            AddHandler CType(Me.Text63, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text63__GetValue)
            Me.Text63.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text63.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text63.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Text63.Interaction = Nothing
            Me.Text63.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text63.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text63.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text64 = New Stimulsoft.Report.Components.StiText
            Me.Text64.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.76, 0.46, 1.34, 0.2)
            Me.Text64.Guid = "ae6185105ff14d6486ac1522f307fb8b"
            Me.Text64.Name = "Text64"
            AddHandler CType(Me.Text64, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text64__GetValue)
            Me.Text64.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text64.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text64.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text64.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Text64.Interaction = Nothing
            Me.Text64.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text64.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text64.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text65 = New Stimulsoft.Report.Components.StiText
            Me.Text65.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.71, 0.28, 1.24, 0.2)
            Me.Text65.Guid = "513cfa9ce5be4c969ca1b8ad19f91826"
            Me.Text65.Name = "Text65"
            AddHandler CType(Me.Text65, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text65__GetValue)
            Me.Text65.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text65.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text65.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Text65.Interaction = Nothing
            Me.Text65.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text65.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text65.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text66 = New Stimulsoft.Report.Components.StiText
            Me.Text66.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 0.28, 0.44, 0.2)
            Me.Text66.Guid = "269359bd6ec54df1ba50a1d3558737ca"
            Me.Text66.Name = "Text66"
            AddHandler CType(Me.Text66, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text66__GetValue)
            Me.Text66.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text66.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text66.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text66.Font = New System.Drawing.Font("Arial", 8.0!)
            Me.Text66.Interaction = Nothing
            Me.Text66.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text66.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text66.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text70 = New Stimulsoft.Report.Components.StiText
            Me.Text70.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.26, 1.35, 5.49, 0.2)
            Me.Text70.Guid = "6f0f529e72ab4575a31de380be9f76f6"
            Me.Text70.Name = "Text70"
            AddHandler CType(Me.Text70, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text70__GetValue)
            Me.Text70.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text70.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text70.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text70.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Text70.Interaction = Nothing
            Me.Text70.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text70.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text70.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("dd/MM/yyyy", " ")
            Me.Text70.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text72 = New Stimulsoft.Report.Components.StiText
            Me.Text72.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.07, 1.96, 4.81, 0.33)
            Me.Text72.Guid = "de83f162f7c6433cbf00114a67b2e018"
            Me.Text72.Name = "Text72"
            AddHandler CType(Me.Text72, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text72__GetValue)
            Me.Text72.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text72.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text72.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text72.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Text72.Interaction = Nothing
            Me.Text72.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text72.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text72.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text75 = New Stimulsoft.Report.Components.StiText
            Me.Text75.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.49, 1.77, 0.91, 0.2)
            Me.Text75.Guid = "26fe53c481b94baeb401d3e1839537fe"
            Me.Text75.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
            Me.Text75.Name = "Text75"
            AddHandler CType(Me.Text75, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text75__GetValue)
            Me.Text75.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text75.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text75.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text75.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Text75.Interaction = Nothing
            Me.Text75.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text75.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text75.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, " ", 3, True, False, " ")
            Me.Text75.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text57 = New Stimulsoft.Report.Components.StiText
            Me.Text57.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.2, 0.37, 0.23, 0.17)
            Me.Text57.Guid = "a221d6b047234e15a97f66017b9c9d05"
            Me.Text57.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
            Me.Text57.Name = "Text57"
            AddHandler CType(Me.Text57, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text57__GetValue)
            Me.Text57.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text57.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text57.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text57.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Text57.Interaction = Nothing
            Me.Text57.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text57.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text57.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text1 = New Stimulsoft.Report.Components.StiText
            Me.Text1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 1.14, 6.69, 0.2)
            Me.Text1.Guid = "37eebe9f7e1646b2b6044393bfce26f2"
            Me.Text1.Name = "Text1"
            AddHandler CType(Me.Text1, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text1__GetValue)
            Me.Text1.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Text1.Interaction = Nothing
            Me.Text1.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text1.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text1.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text2 = New Stimulsoft.Report.Components.StiText
            Me.Text2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 2.21, 0.6, 0.2)
            Me.Text2.Guid = "8784103758cb49929ae1e82b0215e09b"
            Me.Text2.Name = "Text2"
            AddHandler CType(Me.Text2, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text2__GetValue)
            Me.Text2.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text2.Font = New System.Drawing.Font("Arial", 8.0!)
            Me.Text2.Interaction = Nothing
            Me.Text2.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text2.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text2.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text3 = New Stimulsoft.Report.Components.StiText
            Me.Text3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.4, 2.44, 1.11, 0.2)
            Me.Text3.Guid = "64c7e1b817a34e6592030f7668438791"
            Me.Text3.Name = "Text3"
            AddHandler CType(Me.Text3, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text3__GetValue)
            Me.Text3.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text3.Font = New System.Drawing.Font("Arial", 8.0!)
            Me.Text3.Interaction = Nothing
            Me.Text3.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text3.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text3.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text4 = New Stimulsoft.Report.Components.StiText
            Me.Text4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.55, 2.44, 1.87, 0.21)
            Me.Text4.Guid = "1beacd3dfdd645179b94ec1b078dcead"
            Me.Text4.Name = "Text4"
            AddHandler CType(Me.Text4, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text4__GetValue)
            Me.Text4.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text4.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text4.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Text4.Interaction = Nothing
            Me.Text4.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text4.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text4.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text5 = New Stimulsoft.Report.Components.StiText
            Me.Text5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.39, 2.44, 1.65, 0.22)
            Me.Text5.Guid = "40ccec4800994d1dbcf7b99ebf5d3fd8"
            Me.Text5.Name = "Text5"
            AddHandler CType(Me.Text5, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text5__GetValue)
            Me.Text5.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text5.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text5.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text5.Font = New System.Drawing.Font("Arial", 8.0!)
            Me.Text5.Interaction = Nothing
            Me.Text5.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text5.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text5.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text19 = New Stimulsoft.Report.Components.StiText
            Me.Text19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.96, 3.3, 0.9, 0.16)
            Me.Text19.Guid = "ad7f995782ac491fa97b0a602a30d3bb"
            Me.Text19.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
            Me.Text19.Name = "Text19"
            AddHandler CType(Me.Text19, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text19__GetValue)
            Me.Text19.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
            Me.Text19.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text19.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Text19.Interaction = Nothing
            Me.Text19.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text19.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text19.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
            Me.Text19.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text20 = New Stimulsoft.Report.Components.StiText
            Me.Text20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.14, 3.49, 0.72, 0.16)
            Me.Text20.Guid = "25212f3452ed42789758dc1a0b94c646"
            Me.Text20.Name = "Text20"
            AddHandler CType(Me.Text20, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text20__GetValue)
            Me.Text20.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text20.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text20.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Text20.Interaction = Nothing
            Me.Text20.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text20.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text20.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("dd/MM/yyyy", " ")
            Me.Text20.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text11 = New Stimulsoft.Report.Components.StiText
            Me.Text11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.04, 3.12, 0.49, 0.15)
            Me.Text11.Guid = "776e98e6f42840e9b1a9ece10ffed262"
            Me.Text11.Name = "Text11"
            AddHandler CType(Me.Text11, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text11__GetValue)
            Me.Text11.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text11.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text11.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text11.Font = New System.Drawing.Font("Arial", 8.0!)
            Me.Text11.Interaction = Nothing
            Me.Text11.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text11.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text11.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text12 = New Stimulsoft.Report.Components.StiText
            Me.Text12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.04, 3.3, 0.9, 0.14)
            Me.Text12.Guid = "6feb5e8b6df4492d9a7067ab93e563bc"
            Me.Text12.Name = "Text12"
            AddHandler CType(Me.Text12, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text12__GetValue)
            Me.Text12.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text12.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text12.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text12.Font = New System.Drawing.Font("Arial", 8.0!)
            Me.Text12.Interaction = Nothing
            Me.Text12.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text12.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text12.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text13 = New Stimulsoft.Report.Components.StiText
            Me.Text13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.04, 3.44, 0.45, 0.16)
            Me.Text13.Guid = "5e98ed6027e14f05a603ca8db61e0e0e"
            Me.Text13.Name = "Text13"
            AddHandler CType(Me.Text13, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text13__GetValue)
            Me.Text13.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text13.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text13.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text13.Font = New System.Drawing.Font("Arial", 8.0!)
            Me.Text13.Interaction = Nothing
            Me.Text13.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text13.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text13.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text14 = New Stimulsoft.Report.Components.StiText
            Me.Text14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.04, 3.72, 0.66, 0.15)
            Me.Text14.Guid = "3ce5cc7a20234cc68ac070bca2c6ef25"
            Me.Text14.Name = "Text14"
            AddHandler CType(Me.Text14, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text14__GetValue)
            Me.Text14.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text14.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text14.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text14.Font = New System.Drawing.Font("Arial", 8.0!)
            Me.Text14.Interaction = Nothing
            Me.Text14.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text14.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text14.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Panel2 = New Stimulsoft.Report.Components.StiPanel
            Me.Panel2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.08, 2.92, 4.88, 1.09)
            AddHandler Me.Panel2.BeforePrint, New System.EventHandler(AddressOf Me.Panel2_Conditions)
            Me.Panel2.Name = "Panel2"
            Me.Panel2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Panel2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text6 = New Stimulsoft.Report.Components.StiText
            Me.Text6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.01, 0, 2.52, 0.15)
            Me.Text6.Guid = "ee0ca3e9721843b1aa7f92eb528ea17b"
            Me.Text6.Name = "Text6"
            AddHandler CType(Me.Text6, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text6__GetValue)
            Me.Text6.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text6.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text6.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Text6.Interaction = Nothing
            Me.Text6.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text6.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text6.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text7 = New Stimulsoft.Report.Components.StiText
            Me.Text7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.01, 0.29, 1.11, 0.15)
            Me.Text7.Guid = "c9c5e098a2ef4411ac7864c0e06ab9e7"
            Me.Text7.Name = "Text7"
            AddHandler CType(Me.Text7, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text7__GetValue)
            Me.Text7.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text7.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text7.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text7.Font = New System.Drawing.Font("Arial", 8.0!)
            Me.Text7.Interaction = Nothing
            Me.Text7.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text7.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text7.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text8 = New Stimulsoft.Report.Components.StiText
            Me.Text8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.01, 0.45, 1.05, 0.15)
            Me.Text8.Guid = "72745ddffd4e4813aefbe0a3f3b4d957"
            Me.Text8.Name = "Text8"
            AddHandler CType(Me.Text8, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text8__GetValue)
            Me.Text8.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text8.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text8.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text8.Font = New System.Drawing.Font("Arial", 8.0!)
            Me.Text8.Interaction = Nothing
            Me.Text8.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text8.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text8.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text9 = New Stimulsoft.Report.Components.StiText
            Me.Text9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.02, 0.63, 0.46, 0.15)
            Me.Text9.Guid = "9e7b2ed74ac148cea3158a31990519b9"
            Me.Text9.Name = "Text9"
            AddHandler CType(Me.Text9, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text9__GetValue)
            Me.Text9.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text9.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text9.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text9.Font = New System.Drawing.Font("Arial", 8.0!)
            Me.Text9.Interaction = Nothing
            Me.Text9.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text9.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text9.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text10 = New Stimulsoft.Report.Components.StiText
            Me.Text10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.01, 0.81, 0.67, 0.15)
            Me.Text10.Guid = "0e99c8a33aad4c8dbef0ee7ffd0ddfc8"
            Me.Text10.Name = "Text10"
            AddHandler CType(Me.Text10, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text10__GetValue)
            Me.Text10.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text10.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text10.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text10.Font = New System.Drawing.Font("Arial", 8.0!)
            Me.Text10.Interaction = Nothing
            Me.Text10.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text10.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text10.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text15 = New Stimulsoft.Report.Components.StiText
            Me.Text15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.17, 0.14, 3.67, 0.15)
            Me.Text15.Guid = "6be0af585e9349e1985e69ee8968e333"
            Me.Text15.Name = "Text15"
            AddHandler CType(Me.Text15, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text15__GetValue)
            Me.Text15.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
            Me.Text15.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text15.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Text15.Interaction = Nothing
            Me.Text15.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text15.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text15.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text16 = New Stimulsoft.Report.Components.StiText
            Me.Text16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.18, 0.29, 0.41, 0.16)
            Me.Text16.Guid = "661b4532e7254cf9b5a9b9dd2c701b68"
            Me.Text16.Name = "Text16"
            AddHandler CType(Me.Text16, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text16__GetValue)
            Me.Text16.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
            Me.Text16.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text16.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Text16.Interaction = Nothing
            Me.Text16.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text16.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text16.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text17 = New Stimulsoft.Report.Components.StiText
            Me.Text17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.13, 0.43, 0.82, 0.16)
            Me.Text17.Guid = "eada40285e3040cd855fdb4135627fc3"
            Me.Text17.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
            Me.Text17.Name = "Text17"
            AddHandler CType(Me.Text17, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text17__GetValue)
            Me.Text17.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
            Me.Text17.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text17.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Text17.Interaction = Nothing
            Me.Text17.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text17.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text17.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
            Me.Text17.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text18 = New Stimulsoft.Report.Components.StiText
            Me.Text18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.16, 0.62, 0.72, 0.16)
            Me.Text18.Guid = "1c72712e2f304675b273d6c53e39f1a3"
            Me.Text18.Name = "Text18"
            AddHandler CType(Me.Text18, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text18__GetValue)
            Me.Text18.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text18.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text18.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Text18.Interaction = Nothing
            Me.Text18.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text18.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text18.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("dd/MM/yyyy", " ")
            Me.Text18.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text21 = New Stimulsoft.Report.Components.StiText
            Me.Text21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.59, 0.28, 0.75, 0.16)
            Me.Text21.Guid = "bfc92f7c52134ad38161b4577bb4ad86"
            Me.Text21.Name = "Text21"
            AddHandler CType(Me.Text21, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text21__GetValue)
            Me.Text21.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
            Me.Text21.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text21.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Text21.Interaction = Nothing
            Me.Text21.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text21.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
            Me.Text21.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Panel2.Guid = Nothing
            Me.Panel2.Interaction = Nothing
            Me.Text22 = New Stimulsoft.Report.Components.StiText
            Me.Text22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.77, 2.89, 0.45, 0.14)
            Me.Text22.Guid = "4c2103a236384fdcb6599c2f3eaefa61"
            Me.Text22.Name = "Text22"
            AddHandler CType(Me.Text22, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text22__GetValue)
            Me.Text22.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text22.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text22.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Text22.Interaction = Nothing
            Me.Text22.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text22.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Gray)
            Me.Text22.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.Text28 = New Stimulsoft.Report.Components.StiText
            Me.Text28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.39, 4.04, 3.89, 0.17)
            Me.Text28.Guid = "7d3ae396304a4b498365fd3a5c96914f"
            Me.Text28.Name = "Text28"
            AddHandler CType(Me.Text28, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text28__GetValue)
            Me.Text28.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
            Me.Text28.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
            Me.Text28.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
            Me.Text28.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Me.Text28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
            Me.Text28.Interaction = Nothing
            Me.Text28.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
            Me.Text28.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Gray)
            Me.Text28.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
            Me.HorizontalLine25 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
            Me.HorizontalLine25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.04, 0.08, 7.27, 0.01)
            Me.HorizontalLine25.Color = System.Drawing.Color.Black
            Me.HorizontalLine25.Guid = "2115cea083424aa8957cb9c5d6f1357b"
            Me.HorizontalLine25.Name = "HorizontalLine25"
            Me.HorizontalLine25.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
            Me.HorizontalLine25.Interaction = Nothing
            Me.HorizontalLine25.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
            Me.StartPointPrimitive42 = New Stimulsoft.Report.Components.StiStartPointPrimitive
            Me.StartPointPrimitive42.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.04, 0.08, 0, 0)
            Me.StartPointPrimitive42.Guid = "db1c5db30e5f4b568f3f179dc71176a2"
            Me.StartPointPrimitive42.Name = "StartPointPrimitive42"
            Me.StartPointPrimitive42.ReferenceToGuid = "ee8ad7d264984149a76bc55662bf9639"
            Me.StartPointPrimitive42.Interaction = Nothing
            Me.EndPointPrimitive35 = New Stimulsoft.Report.Components.StiEndPointPrimitive
            Me.EndPointPrimitive35.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.04, 4.03, 0, 0)
            Me.EndPointPrimitive35.Guid = "fe874143555e44b48426689381986314"
            Me.EndPointPrimitive35.Name = "EndPointPrimitive35"
            Me.EndPointPrimitive35.ReferenceToGuid = "ee8ad7d264984149a76bc55662bf9639"
            Me.EndPointPrimitive35.Interaction = Nothing
            Me.StartPointPrimitive46 = New Stimulsoft.Report.Components.StiStartPointPrimitive
            Me.StartPointPrimitive46.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.31, 0.08, 0, 0)
            Me.StartPointPrimitive46.Guid = "6b0c59a374f744ada03833e877d6ddc2"
            Me.StartPointPrimitive46.Name = "StartPointPrimitive46"
            Me.StartPointPrimitive46.ReferenceToGuid = "c8c70a1eba254e1ebfc2a0e3921337b5"
            Me.StartPointPrimitive46.Interaction = Nothing
            Me.StartPointPrimitive1 = New Stimulsoft.Report.Components.StiStartPointPrimitive
            Me.StartPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.09, 2.44, 0, 0)
            Me.StartPointPrimitive1.Name = "StartPointPrimitive1"
            Me.StartPointPrimitive1.ReferenceToGuid = "8048c75ca3fd42b8a708610beba7070e"
            Me.StartPointPrimitive1.Guid = Nothing
            Me.StartPointPrimitive1.Interaction = Nothing
            Me.EndPointPrimitive1 = New Stimulsoft.Report.Components.StiEndPointPrimitive
            Me.EndPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.27, 2.83, 0, 0)
            Me.EndPointPrimitive1.Name = "EndPointPrimitive1"
            Me.EndPointPrimitive1.ReferenceToGuid = "8048c75ca3fd42b8a708610beba7070e"
            Me.EndPointPrimitive1.Guid = Nothing
            Me.EndPointPrimitive1.Interaction = Nothing
            Me.StartPointPrimitive2 = New Stimulsoft.Report.Components.StiStartPointPrimitive
            Me.StartPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.86, 2.44, 0, 0)
            Me.StartPointPrimitive2.Name = "StartPointPrimitive2"
            Me.StartPointPrimitive2.ReferenceToGuid = "9530e3af4d6441e7b875156c3d36e0f9"
            Me.StartPointPrimitive2.Guid = Nothing
            Me.StartPointPrimitive2.Interaction = Nothing
            Me.StartPointPrimitive3 = New Stimulsoft.Report.Components.StiStartPointPrimitive
            Me.StartPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.87, 2.44, 0, 0)
            Me.StartPointPrimitive3.Name = "StartPointPrimitive3"
            Me.StartPointPrimitive3.ReferenceToGuid = "33da1a5150a140ac944713bc36674c23"
            Me.StartPointPrimitive3.Guid = Nothing
            Me.StartPointPrimitive3.Interaction = Nothing
            Me.HorizontalLine16 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
            Me.HorizontalLine16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.04, 4.04, 7.27, 0.01)
            Me.HorizontalLine16.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
            Me.HorizontalLine16.Guid = "9d636e5201294de7afbe03cdce1e4d34"
            Me.HorizontalLine16.Name = "HorizontalLine16"
            Me.HorizontalLine16.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
            Me.HorizontalLine16.Interaction = Nothing
            Me.HorizontalLine16.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
            Me.EndPointPrimitive40 = New Stimulsoft.Report.Components.StiEndPointPrimitive
            Me.EndPointPrimitive40.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.31, 4.04, 0, 0)
            Me.EndPointPrimitive40.Guid = "fc2c28c137a947cbaa22ed25c5808a36"
            Me.EndPointPrimitive40.Name = "EndPointPrimitive40"
            Me.EndPointPrimitive40.ReferenceToGuid = "c8c70a1eba254e1ebfc2a0e3921337b5"
            Me.EndPointPrimitive40.Interaction = Nothing
            Me.EndPointPrimitive2 = New Stimulsoft.Report.Components.StiEndPointPrimitive
            Me.EndPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.86, 2.83, 0, 0)
            Me.EndPointPrimitive2.Name = "EndPointPrimitive2"
            Me.EndPointPrimitive2.ReferenceToGuid = "9530e3af4d6441e7b875156c3d36e0f9"
            Me.EndPointPrimitive2.Guid = Nothing
            Me.EndPointPrimitive2.Interaction = Nothing
            Me.InitializeComponent2()
        End Sub
		Public Sub InitializeComponent2()
            Me.EndPointPrimitive3 = New Stimulsoft.Report.Components.StiEndPointPrimitive
            Me.EndPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.87, 2.83, 0, 0)
            Me.EndPointPrimitive3.Name = "EndPointPrimitive3"
            Me.EndPointPrimitive3.ReferenceToGuid = "33da1a5150a140ac944713bc36674c23"
            Me.EndPointPrimitive3.Guid = Nothing
            Me.EndPointPrimitive3.Interaction = Nothing
            Me.HorizontalLinePrimitive1 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
            Me.HorizontalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05, 2.88, 7.27, 0.01)
            Me.HorizontalLinePrimitive1.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
            Me.HorizontalLinePrimitive1.Guid = "eb70988f19aa427c8535ee17a2d750c6"
            Me.HorizontalLinePrimitive1.Name = "HorizontalLinePrimitive1"
            Me.HorizontalLinePrimitive1.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dash
            Me.HorizontalLinePrimitive1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
            Me.HorizontalLinePrimitive1.Interaction = Nothing
            Me.HorizontalLinePrimitive1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
            Me.Panel1.Interaction = Nothing
            Me.Data1.DataRelationName = Nothing
            Me.Data1.Interaction = Nothing
            Me.Data1.MasterComponent = Nothing
            Me.VerticalLine7 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
            Me.VerticalLine7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.17, 0.71, 0.01, 3.95)
            Me.VerticalLine7.Color = System.Drawing.Color.Black
            Me.VerticalLine7.Guid = "ee8ad7d264984149a76bc55662bf9639"
            Me.VerticalLine7.Name = "VerticalLine7"
            Me.VerticalLine7.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
            Me.VerticalLine7.Interaction = Nothing
            Me.VerticalLine7.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
            Me.VerticalLine10 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
            Me.VerticalLine10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.44, 0.71, 0.01, 3.96)
            Me.VerticalLine10.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
            Me.VerticalLine10.Guid = "c8c70a1eba254e1ebfc2a0e3921337b5"
            Me.VerticalLine10.Name = "VerticalLine10"
            Me.VerticalLine10.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
            Me.VerticalLine10.Interaction = Nothing
            Me.VerticalLine10.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
            Me.RectanglePrimitive1 = New Stimulsoft.Report.Components.StiRectanglePrimitive
            Me.RectanglePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.22, 3.07, 7.18, 0.39)
            Me.RectanglePrimitive1.Color = System.Drawing.Color.Black
            Me.RectanglePrimitive1.Guid = "8048c75ca3fd42b8a708610beba7070e"
            Me.RectanglePrimitive1.Name = "RectanglePrimitive1"
            Me.RectanglePrimitive1.Interaction = Nothing
            Me.VerticalLinePrimitive1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
            Me.VerticalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.99, 3.07, 0.01, 0.39)
            Me.VerticalLinePrimitive1.Color = System.Drawing.Color.Black
            Me.VerticalLinePrimitive1.Guid = "9530e3af4d6441e7b875156c3d36e0f9"
            Me.VerticalLinePrimitive1.Name = "VerticalLinePrimitive1"
            Me.VerticalLinePrimitive1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
            Me.VerticalLinePrimitive1.Interaction = Nothing
            Me.VerticalLinePrimitive1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
            Me.VerticalLinePrimitive2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
            Me.VerticalLinePrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5, 3.07, 0.01, 0.39)
            Me.VerticalLinePrimitive2.Color = System.Drawing.Color.Black
            Me.VerticalLinePrimitive2.Guid = "33da1a5150a140ac944713bc36674c23"
            Me.VerticalLinePrimitive2.Name = "VerticalLinePrimitive2"
            Me.VerticalLinePrimitive2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
            Me.VerticalLinePrimitive2.Interaction = Nothing
            Me.VerticalLinePrimitive2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
            Me.Page1.ExcelSheetValue = Nothing
            Me.Page1.Interaction = Nothing
            Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0.39, 0.39, 0.39, 0.39)
            Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark
            Me.Page1_Watermark.ShowBehind = True
            Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 99.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Page1_Watermark.Image = Nothing
            Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer)))
            Me.Chitanta_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings
            Me.PrinterSettings = Me.Chitanta_PrinterSettings
            Me.Page1.Report = Me
            Me.Page1.Watermark = Me.Page1_Watermark
            Me.GroupHeaderBand1.Page = Me.Page1
            Me.GroupHeaderBand1.Parent = Me.Page1
            Me.Data1.Page = Me.Page1
            Me.Data1.Parent = Me.Page1
            Me.Panel1.Page = Me.Page1
            Me.Panel1.Parent = Me.Data1
            Me.Text119.Page = Me.Page1
            Me.Text119.Parent = Me.Panel1
            Me.Text120.Page = Me.Page1
            Me.Text120.Parent = Me.Panel1
            Me.Text129.Page = Me.Page1
            Me.Text129.Parent = Me.Panel1
            Me.Text130.Page = Me.Page1
            Me.Text130.Parent = Me.Panel1
            Me.Text131.Page = Me.Page1
            Me.Text131.Parent = Me.Panel1
            Me.Text133.Page = Me.Page1
            Me.Text133.Parent = Me.Panel1
            Me.Text134.Page = Me.Page1
            Me.Text134.Parent = Me.Panel1
            Me.Text143.Page = Me.Page1
            Me.Text143.Parent = Me.Panel1
            Me.Text147.Page = Me.Page1
            Me.Text147.Parent = Me.Panel1
            Me.Text109.Page = Me.Page1
            Me.Text109.Parent = Me.Panel1
            Me.Text110.Page = Me.Page1
            Me.Text110.Parent = Me.Panel1
            Me.Text111.Page = Me.Page1
            Me.Text111.Parent = Me.Panel1
            Me.Text112.Page = Me.Page1
            Me.Text112.Parent = Me.Panel1
            Me.Text114.Page = Me.Page1
            Me.Text114.Parent = Me.Panel1
            Me.Text117.Page = Me.Page1
            Me.Text117.Parent = Me.Panel1
            Me.Text122.Page = Me.Page1
            Me.Text122.Parent = Me.Panel1
            Me.Text74.Page = Me.Page1
            Me.Text74.Parent = Me.Panel1
            Me.Text59.Page = Me.Page1
            Me.Text59.Parent = Me.Panel1
            Me.Text63.Page = Me.Page1
            Me.Text63.Parent = Me.Panel1
            Me.Text64.Page = Me.Page1
            Me.Text64.Parent = Me.Panel1
            Me.Text65.Page = Me.Page1
            Me.Text65.Parent = Me.Panel1
            Me.Text66.Page = Me.Page1
            Me.Text66.Parent = Me.Panel1
            Me.Text70.Page = Me.Page1
            Me.Text70.Parent = Me.Panel1
            Me.Text72.Page = Me.Page1
            Me.Text72.Parent = Me.Panel1
            Me.Text75.Page = Me.Page1
            Me.Text75.Parent = Me.Panel1
            Me.Text57.Page = Me.Page1
            Me.Text57.Parent = Me.Panel1
            Me.Text1.Page = Me.Page1
            Me.Text1.Parent = Me.Panel1
            Me.Text2.Page = Me.Page1
            Me.Text2.Parent = Me.Panel1
            Me.Text3.Page = Me.Page1
            Me.Text3.Parent = Me.Panel1
            Me.Text4.Page = Me.Page1
            Me.Text4.Parent = Me.Panel1
            Me.Text5.Page = Me.Page1
            Me.Text5.Parent = Me.Panel1
            Me.Text19.Page = Me.Page1
            Me.Text19.Parent = Me.Panel1
            Me.Text20.Page = Me.Page1
            Me.Text20.Parent = Me.Panel1
            Me.Text11.Page = Me.Page1
            Me.Text11.Parent = Me.Panel1
            Me.Text12.Page = Me.Page1
            Me.Text12.Parent = Me.Panel1
            Me.Text13.Page = Me.Page1
            Me.Text13.Parent = Me.Panel1
            Me.Text14.Page = Me.Page1
            Me.Text14.Parent = Me.Panel1
            Me.Panel2.Page = Me.Page1
            Me.Panel2.Parent = Me.Panel1
            Me.Text6.Page = Me.Page1
            Me.Text6.Parent = Me.Panel2
            Me.Text7.Page = Me.Page1
            Me.Text7.Parent = Me.Panel2
            Me.Text8.Page = Me.Page1
            Me.Text8.Parent = Me.Panel2
            Me.Text9.Page = Me.Page1
            Me.Text9.Parent = Me.Panel2
            Me.Text10.Page = Me.Page1
            Me.Text10.Parent = Me.Panel2
            Me.Text15.Page = Me.Page1
            Me.Text15.Parent = Me.Panel2
            Me.Text16.Page = Me.Page1
            Me.Text16.Parent = Me.Panel2
            Me.Text17.Page = Me.Page1
            Me.Text17.Parent = Me.Panel2
            Me.Text18.Page = Me.Page1
            Me.Text18.Parent = Me.Panel2
            Me.Text21.Page = Me.Page1
            Me.Text21.Parent = Me.Panel2
            Me.Text22.Page = Me.Page1
            Me.Text22.Parent = Me.Panel1
            Me.Text28.Page = Me.Page1
            Me.Text28.Parent = Me.Panel1
            Me.HorizontalLine25.Page = Me.Page1
            Me.HorizontalLine25.Parent = Me.Panel1
            Me.StartPointPrimitive42.Page = Me.Page1
            Me.StartPointPrimitive42.Parent = Me.Panel1
            Me.EndPointPrimitive35.Page = Me.Page1
            Me.EndPointPrimitive35.Parent = Me.Panel1
            Me.StartPointPrimitive46.Page = Me.Page1
            Me.StartPointPrimitive46.Parent = Me.Panel1
            Me.StartPointPrimitive1.Page = Me.Page1
            Me.StartPointPrimitive1.Parent = Me.Panel1
            Me.EndPointPrimitive1.Page = Me.Page1
            Me.EndPointPrimitive1.Parent = Me.Panel1
            Me.StartPointPrimitive2.Page = Me.Page1
            Me.StartPointPrimitive2.Parent = Me.Panel1
            Me.StartPointPrimitive3.Page = Me.Page1
            Me.StartPointPrimitive3.Parent = Me.Panel1
            Me.HorizontalLine16.Page = Me.Page1
            Me.HorizontalLine16.Parent = Me.Panel1
            Me.EndPointPrimitive40.Page = Me.Page1
            Me.EndPointPrimitive40.Parent = Me.Panel1
            Me.EndPointPrimitive2.Page = Me.Page1
            Me.EndPointPrimitive2.Parent = Me.Panel1
            Me.EndPointPrimitive3.Page = Me.Page1
            Me.EndPointPrimitive3.Parent = Me.Panel1
            Me.HorizontalLinePrimitive1.Page = Me.Page1
            Me.HorizontalLinePrimitive1.Parent = Me.Panel1
            Me.VerticalLine7.Page = Me.Page1
            Me.VerticalLine7.Parent = Me.Page1
            Me.VerticalLine10.Page = Me.Page1
            Me.VerticalLine10.Parent = Me.Page1
            Me.RectanglePrimitive1.Page = Me.Page1
            Me.RectanglePrimitive1.Parent = Me.Page1
            Me.VerticalLinePrimitive1.Page = Me.Page1
            Me.VerticalLinePrimitive1.Parent = Me.Page1
            Me.VerticalLinePrimitive2.Page = Me.Page1
            Me.VerticalLinePrimitive2.Parent = Me.Page1
            Me.Panel2.Components.Clear()
            Me.Panel2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text6, Me.Text7, Me.Text8, Me.Text9, Me.Text10, Me.Text15, Me.Text16, Me.Text17, Me.Text18, Me.Text21})
            Me.Panel1.Components.Clear()
            Me.Panel1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text119, Me.Text120, Me.Text129, Me.Text130, Me.Text131, Me.Text133, Me.Text134, Me.Text143, Me.Text147, Me.Text109, Me.Text110, Me.Text111, Me.Text112, Me.Text114, Me.Text117, Me.Text122, Me.Text74, Me.Text59, Me.Text63, Me.Text64, Me.Text65, Me.Text66, Me.Text70, Me.Text72, Me.Text75, Me.Text57, Me.Text1, Me.Text2, Me.Text3, Me.Text4, Me.Text5, Me.Text19, Me.Text20, Me.Text11, Me.Text12, Me.Text13, Me.Text14, Me.Panel2, Me.Text22, Me.Text28, Me.HorizontalLine25, Me.StartPointPrimitive42, Me.EndPointPrimitive35, Me.StartPointPrimitive46, Me.StartPointPrimitive1, Me.EndPointPrimitive1, Me.StartPointPrimitive2, Me.StartPointPrimitive3, Me.HorizontalLine16, Me.EndPointPrimitive40, Me.EndPointPrimitive2, Me.EndPointPrimitive3, Me.HorizontalLinePrimitive1})
            Me.Data1.Components.Clear()
            Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Panel1})
            Me.Page1.Components.Clear()
            Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.GroupHeaderBand1, Me.Data1, Me.VerticalLine7, Me.VerticalLine10, Me.RectanglePrimitive1, Me.VerticalLinePrimitive1, Me.VerticalLinePrimitive2})
            Me.Pages.Clear()
            Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
            Me.wtbl.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("ID", "ID", "ID", GetType(Long)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_CF", "ID_CF", "ID_CF", GetType(Long)), New Stimulsoft.Report.Dictionary.StiDataColumn("NR_ACT", "NR_ACT", "NR_ACT", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DATA", "DATA", "DATA", GetType(Date)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMA", "SUMA", "SUMA", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("DEN_CF", "DEN_CF", "DEN_CF", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("BI_SERIA", "BI_SERIA", "BI_SERIA", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("BI_NR", "BI_NR", "BI_NR", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("FUNCTIA", "FUNCTIA", "FUNCTIA", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("EXPLICATII", "EXPLICATII", "EXPLICATII", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("EXEMPLAR", "EXEMPLAR", "EXEMPLAR", GetType(Int32))})
            Me.DataSources.Add(Me.wtbl)
        End Sub
		
#End Region

End Class
