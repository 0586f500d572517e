Partial Public Class Lista_factura
    Inherits Stimulsoft.Report.StiReport

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "DataSources"

    Public wtbl As wtblDataSource
    Public tbfc As tbfcDataSource

    Public Parentrel_fc_data As Stimulsoft.Report.Dictionary.StiDataRelation

#End Region 'DataSources

#Region "Variables"
    Public var_lunaRO As String
    Public var_an As String
    Public var_densoc As String
    Public var_cf As String

    Public var_NewPageGrp As Integer
    Public var_NrReg As String
    Public wLoc As String
    Public wSediu As String
    Public wJud As String
    Public wCapSoc As String
    Public wLogoImg As System.Drawing.Image
    Public wMutate As Boolean
    Public wtip_fc As Integer
    Public varExpSoftSubsol As String
    Public wden_fc As String
    Public wFormatPretFtva As String
    Public wImgStampila As System.Drawing.Image
    Public varProgram As String
    Public wBlue As Integer
    Public wIsAviz As Boolean
    Public wisTower As Boolean
    Public wAvizFPrI As Boolean
    Public wPart As String
    Public wNcolTvaAviz As Boolean
    Public vStampCH As System.Drawing.Image
    Public wTel As String
    Public wLogoUP As Boolean
    Public vMoneda As String
    Public vGdprTxt As String
    Public vPunctLc As String
    Public vlblJud As String

#End Region 'Variables

    Public Page1 As Stimulsoft.Report.Components.StiPage
    Public PageHeader1 As Stimulsoft.Report.Components.StiPageHeaderBand
    Public Text118 As Stimulsoft.Report.Components.StiText
    Public Text156 As Stimulsoft.Report.Components.StiText
    Public GroupHeaderBand1 As Stimulsoft.Report.Components.StiGroupHeaderBand
    Public DataBand1 As Stimulsoft.Report.Components.StiDataBand
    Public Image5 As Stimulsoft.Report.Components.StiImage
    Public GroupHeader1 As Stimulsoft.Report.Components.StiGroupHeaderBand
    Public Panel3 As Stimulsoft.Report.Components.StiPanel
    Public Text17 As Stimulsoft.Report.Components.StiText
    Public Text15 As Stimulsoft.Report.Components.StiText
    Public Text9 As Stimulsoft.Report.Components.StiText
    Public Text78 As Stimulsoft.Report.Components.StiText
    Public Text24 As Stimulsoft.Report.Components.StiText
    Public Text38 As Stimulsoft.Report.Components.StiText
    Public Text25 As Stimulsoft.Report.Components.StiText
    Public Text135 As Stimulsoft.Report.Components.StiText
    Public StartPointPrimitive15 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive48 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive19 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public Image1 As Stimulsoft.Report.Components.StiImage
    Public Text11 As Stimulsoft.Report.Components.StiText
    Public Text20 As Stimulsoft.Report.Components.StiText
    Public Text40 As Stimulsoft.Report.Components.StiText
    Public Text6 As Stimulsoft.Report.Components.StiText
    Public Text37 As Stimulsoft.Report.Components.StiText
    Public Text4 As Stimulsoft.Report.Components.StiText
    Public lblCL As Stimulsoft.Report.Components.StiText
    Public txtCL As Stimulsoft.Report.Components.StiText
    Public Text13 As Stimulsoft.Report.Components.StiText
    Public Text3 As Stimulsoft.Report.Components.StiText
    Public Text46 As Stimulsoft.Report.Components.StiText
    Public Text29 As Stimulsoft.Report.Components.StiText
    Public Text30 As Stimulsoft.Report.Components.StiText
    Public Text5 As Stimulsoft.Report.Components.StiText
    Public Text10 As Stimulsoft.Report.Components.StiText
    Public Text31 As Stimulsoft.Report.Components.StiText
    Public Text2 As Stimulsoft.Report.Components.StiText
    Public Text7 As Stimulsoft.Report.Components.StiText
    Public Text27 As Stimulsoft.Report.Components.StiText
    Public Text32 As Stimulsoft.Report.Components.StiText
    Public Text33 As Stimulsoft.Report.Components.StiText
    Public Text19 As Stimulsoft.Report.Components.StiText
    Public Text56 As Stimulsoft.Report.Components.StiText
    Public Text81 As Stimulsoft.Report.Components.StiText
    Public Text82 As Stimulsoft.Report.Components.StiText
    Public Text83 As Stimulsoft.Report.Components.StiText
    Public Text84 As Stimulsoft.Report.Components.StiText
    Public Text85 As Stimulsoft.Report.Components.StiText
    Public Text86 As Stimulsoft.Report.Components.StiText
    Public Text87 As Stimulsoft.Report.Components.StiText
    Public Text89 As Stimulsoft.Report.Components.StiText
    Public Text26 As Stimulsoft.Report.Components.StiText
    Public Text90 As Stimulsoft.Report.Components.StiText
    Public Text91 As Stimulsoft.Report.Components.StiText
    Public Text92 As Stimulsoft.Report.Components.StiText
    Public Text93 As Stimulsoft.Report.Components.StiText
    Public Text94 As Stimulsoft.Report.Components.StiText
    Public Text95 As Stimulsoft.Report.Components.StiText
    Public Text96 As Stimulsoft.Report.Components.StiText
    Public Text97 As Stimulsoft.Report.Components.StiText
    Public Text115 As Stimulsoft.Report.Components.StiText
    Public Text116 As Stimulsoft.Report.Components.StiText
    Public txtInfcontr As Stimulsoft.Report.Components.StiText
    Public Text125 As Stimulsoft.Report.Components.StiText
    Public Text126 As Stimulsoft.Report.Components.StiText
    Public Text127 As Stimulsoft.Report.Components.StiText
    Public Text128 As Stimulsoft.Report.Components.StiText
    Public Text145 As Stimulsoft.Report.Components.StiText
    Public Text146 As Stimulsoft.Report.Components.StiText
    Public Text148 As Stimulsoft.Report.Components.StiText
    Public Text150 As Stimulsoft.Report.Components.StiText
    Public Text151 As Stimulsoft.Report.Components.StiText
    Public Text152 As Stimulsoft.Report.Components.StiText
    Public Text8 As Stimulsoft.Report.Components.StiText
    Public Panel4 As Stimulsoft.Report.Components.StiPanel
    Public Text154 As Stimulsoft.Report.Components.StiText
    Public Text88 As Stimulsoft.Report.Components.StiText
    Public Text77 As Stimulsoft.Report.Components.StiText
    Public Text162 As Stimulsoft.Report.Components.StiText
    Public Text163 As Stimulsoft.Report.Components.StiText
    Public txtPcLuc As Stimulsoft.Report.Components.StiText
    Public HorizontalLine8 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive18 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive27 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive36 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive37 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive45 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive46 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive47 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive48 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive49 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive50 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLine15 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public EndPointPrimitive6 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLinePrimitive4 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive11 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive11 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive12 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive12 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLinePrimitive5 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive33 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive34 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive25 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLinePrimitive13 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive30 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive28 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive27 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive24 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive32 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public Data1 As Stimulsoft.Report.Components.StiDataBand
    Public Text18 As Stimulsoft.Report.Components.StiText
    Public Text47 As Stimulsoft.Report.Components.StiText
    Public Text60 As Stimulsoft.Report.Components.StiText
    Public Text62 As Stimulsoft.Report.Components.StiText
    Public Text12 As Stimulsoft.Report.Components.StiText
    Public Text61 As Stimulsoft.Report.Components.StiText
    Public Text45 As Stimulsoft.Report.Components.StiText
    Public Text132 As Stimulsoft.Report.Components.StiText
    Public GroupFooter1 As Stimulsoft.Report.Components.StiGroupFooterBand
    Public Panel1 As Stimulsoft.Report.Components.StiPanel
    Public Image2 As Stimulsoft.Report.Components.StiImage
    Public Text119 As Stimulsoft.Report.Components.StiText
    Public Text120 As Stimulsoft.Report.Components.StiText
    Public Text129 As Stimulsoft.Report.Components.StiText
    Public Text130 As Stimulsoft.Report.Components.StiText
    Public Text131 As Stimulsoft.Report.Components.StiText
    Public Text133 As Stimulsoft.Report.Components.StiText
    Public Text134 As Stimulsoft.Report.Components.StiText
    Public Text143 As Stimulsoft.Report.Components.StiText
    Public Text147 As Stimulsoft.Report.Components.StiText
    Public Text109 As Stimulsoft.Report.Components.StiText
    Public Text110 As Stimulsoft.Report.Components.StiText
    Public Text111 As Stimulsoft.Report.Components.StiText
    Public Text112 As Stimulsoft.Report.Components.StiText
    Public Text114 As Stimulsoft.Report.Components.StiText
    Public Text117 As Stimulsoft.Report.Components.StiText
    Public Text122 As Stimulsoft.Report.Components.StiText
    Public Text123 As Stimulsoft.Report.Components.StiText
    Public Text74 As Stimulsoft.Report.Components.StiText
    Public Text59 As Stimulsoft.Report.Components.StiText
    Public Text63 As Stimulsoft.Report.Components.StiText
    Public Text64 As Stimulsoft.Report.Components.StiText
    Public Text65 As Stimulsoft.Report.Components.StiText
    Public Text66 As Stimulsoft.Report.Components.StiText
    Public Text68 As Stimulsoft.Report.Components.StiText
    Public Text69 As Stimulsoft.Report.Components.StiText
    Public Text70 As Stimulsoft.Report.Components.StiText
    Public Text72 As Stimulsoft.Report.Components.StiText
    Public Text73 As Stimulsoft.Report.Components.StiText
    Public Text75 As Stimulsoft.Report.Components.StiText
    Public Text48 As Stimulsoft.Report.Components.StiText
    Public Text50 As Stimulsoft.Report.Components.StiText
    Public Text57 As Stimulsoft.Report.Components.StiText
    Public Text58 As Stimulsoft.Report.Components.StiText
    Public Text71 As Stimulsoft.Report.Components.StiText
    Public Text76 As Stimulsoft.Report.Components.StiText
    Public Text108 As Stimulsoft.Report.Components.StiText
    Public Text113 As Stimulsoft.Report.Components.StiText
    Public Image4 As Stimulsoft.Report.Components.StiImage
    Public Text161 As Stimulsoft.Report.Components.StiText
    Public HorizontalLine25 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive38 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public HorizontalLine26 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public EndPointPrimitive30 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLine28 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive39 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive32 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLine32 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive40 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive33 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive41 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive34 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLine12 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine14 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive13 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public HorizontalLine16 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public EndPointPrimitive13 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLine19 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine21 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine22 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive35 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive26 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLinePrimitive7 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLinePrimitive2 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive9 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive9 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive10 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive10 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLine13 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine24 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive42 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive35 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive43 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive38 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive44 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive39 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive46 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive40 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLine20 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive47 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive41 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLinePrimitive3 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public Panel2 As Stimulsoft.Report.Components.StiPanel
    Public Image3 As Stimulsoft.Report.Components.StiImage
    Public Text16 As Stimulsoft.Report.Components.StiText
    Public Text21 As Stimulsoft.Report.Components.StiText
    Public Text22 As Stimulsoft.Report.Components.StiText
    Public Text34 As Stimulsoft.Report.Components.StiText
    Public Text35 As Stimulsoft.Report.Components.StiText
    Public Text36 As Stimulsoft.Report.Components.StiText
    Public Text39 As Stimulsoft.Report.Components.StiText
    Public Text41 As Stimulsoft.Report.Components.StiText
    Public Text42 As Stimulsoft.Report.Components.StiText
    Public Text49 As Stimulsoft.Report.Components.StiText
    Public Text52 As Stimulsoft.Report.Components.StiText
    Public Text53 As Stimulsoft.Report.Components.StiText
    Public Text54 As Stimulsoft.Report.Components.StiText
    Public Text55 As Stimulsoft.Report.Components.StiText
    Public Text80 As Stimulsoft.Report.Components.StiText
    Public Text67 As Stimulsoft.Report.Components.StiText
    Public Text79 As Stimulsoft.Report.Components.StiText
    Public txtExpl2 As Stimulsoft.Report.Components.StiText
    Public Text99 As Stimulsoft.Report.Components.StiText
    Public Text100 As Stimulsoft.Report.Components.StiText
    Public Text101 As Stimulsoft.Report.Components.StiText
    Public Text102 As Stimulsoft.Report.Components.StiText
    Public Text103 As Stimulsoft.Report.Components.StiText
    Public Text104 As Stimulsoft.Report.Components.StiText
    Public Text105 As Stimulsoft.Report.Components.StiText
    Public Text106 As Stimulsoft.Report.Components.StiText
    Public txtExpl1 As Stimulsoft.Report.Components.StiText
    Public Text136 As Stimulsoft.Report.Components.StiText
    Public Text137 As Stimulsoft.Report.Components.StiText
    Public Text138 As Stimulsoft.Report.Components.StiText
    Public Text139 As Stimulsoft.Report.Components.StiText
    Public Text140 As Stimulsoft.Report.Components.StiText
    Public Text141 As Stimulsoft.Report.Components.StiText
    Public Text142 As Stimulsoft.Report.Components.StiText
    Public Text153 As Stimulsoft.Report.Components.StiText
    Public Text159 As Stimulsoft.Report.Components.StiText
    Public Text160 As Stimulsoft.Report.Components.StiText
    Public Text23 As Stimulsoft.Report.Components.StiText
    Public Text157 As Stimulsoft.Report.Components.StiText
    Public Text158 As Stimulsoft.Report.Components.StiText
    Public Text121 As Stimulsoft.Report.Components.StiText
    Public Text144 As Stimulsoft.Report.Components.StiText
    Public Text149 As Stimulsoft.Report.Components.StiText
    Public Text28 As Stimulsoft.Report.Components.StiText
    Public Text107 As Stimulsoft.Report.Components.StiText
    Public Text14 As Stimulsoft.Report.Components.StiText
    Public txtALTEXPL As Stimulsoft.Report.Components.StiText
    Public txtExpl3 As Stimulsoft.Report.Components.StiText
    Public txtExpl4 As Stimulsoft.Report.Components.StiText
    Public HorizontalLine17 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine18 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive31 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive31 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive29 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive29 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive3 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive3 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive5 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive5 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public StartPointPrimitive7 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive7 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLinePrimitive1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public StartPointPrimitive8 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public EndPointPrimitive8 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive23 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive16 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive17 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public HorizontalLine1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine3 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine4 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine5 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine6 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine7 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine9 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine10 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine11 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public HorizontalLine2 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    Public EndPointPrimitive42 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive15 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive19 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive22 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public EndPointPrimitive18 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public VerticalLine29 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine31 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public StartPointPrimitive36 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive16 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive17 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive20 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive21 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive22 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive23 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive24 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive25 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public StartPointPrimitive26 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public VerticalLine16 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine17 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine6 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public EndPointPrimitive28 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Public VerticalLinePrimitive1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive4 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive5 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive6 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive7 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive8 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive11 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive12 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive13 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive14 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive15 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive16 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLinePrimitive17 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine5 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine7 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine8 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine9 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public VerticalLine10 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public Rectangle1 As Stimulsoft.Report.Components.StiRectanglePrimitive
    Public VerticalLinePrimitive10 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Public StartPointPrimitive6 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Public Page1_Watermark As Stimulsoft.Report.Components.StiWatermark

#Region " StiReport Designer generated code - do not modify "
    Public Lista_factura_PrinterSettings As Stimulsoft.Report.Print.StiPrinterSettings

#End Region ' StiReport Designer generated code - do not modify

    Private Sub Text118_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If tbfc.CUCH = 2 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0F), Stimulsoft.Report.Components.StiConditionPermissions.Font Or Stimulsoft.Report.Components.StiConditionPermissions.FontSize Or Stimulsoft.Report.Components.StiConditionPermissions.FontStyleBold Or Stimulsoft.Report.Components.StiConditionPermissions.FontStyleItalic Or Stimulsoft.Report.Components.StiConditionPermissions.FontStyleUnderline Or Stimulsoft.Report.Components.StiConditionPermissions.FontStyleStrikeout Or Stimulsoft.Report.Components.StiConditionPermissions.TextColor Or Stimulsoft.Report.Components.StiConditionPermissions.BackColor)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text118__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "#%#pag.{PageNumber}/{TotalPageCount}"
        e.StoreToPrinted = True
    End Sub

    Public Function Text118_GetValue_End(ByVal sender As Stimulsoft.Report.Components.StiComponent) As String
        Return "pag." & ToString(sender, PageNumber, True) & "/" & ToString(sender, TotalPageCount, True)
    End Function

    Private Sub Text156_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If tbfc.CUCH = 2 Then
            CType(sender, Stimulsoft.Report.Components.IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            Stimulsoft.Report.Components.StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0F), Stimulsoft.Report.Components.StiConditionPermissions.Font Or Stimulsoft.Report.Components.StiConditionPermissions.FontSize Or Stimulsoft.Report.Components.StiConditionPermissions.FontStyleBold Or Stimulsoft.Report.Components.StiConditionPermissions.FontStyleItalic Or Stimulsoft.Report.Components.StiConditionPermissions.FontStyleUnderline Or Stimulsoft.Report.Components.StiConditionPermissions.FontStyleStrikeout Or Stimulsoft.Report.Components.StiConditionPermissions.TextColor Or Stimulsoft.Report.Components.StiConditionPermissions.BackColor)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Text156__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = "(total " & ToString(sender, IIF(tbfc.INENG = 1, "positions", "pozitii"), True) & ":" & ToString(sender, tbfc.wnrPozitii, True) & ")"
    End Sub

    Public Sub GroupHeaderBand1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = tbfc.ID2
    End Sub

    Private Sub Image5_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not wLogoUP Then
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Public Sub Image5__GetImageData(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetImageDataEventArgs)
        e.Value = wLogoImg
    End Sub

    Public Sub GroupHeader1__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiValueEventArgs)
        e.Value = wtbl.ID_DOC
    End Sub

    Private Sub GroupHeader1_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If tbfc.CUCH = 2 Then
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = False
        End If
    End Sub

    Private Sub Panel3_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
        If wBlue = 1 Then
            CType(sender, Stimulsoft.Report.Components.IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(255, 187, 224, 238))
            CType(sender, Stimulsoft.Report.Components.IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
            CType(sender, Stimulsoft.Report.Components.StiComponent).Enabled = True
        End If
    End Sub

    Public Sub Text17__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, IIF(tbfc.INENG = 1, "", "crt."), True)
    End Sub
End Class
