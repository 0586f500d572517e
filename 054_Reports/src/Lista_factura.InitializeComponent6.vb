Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Base
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports System.ComponentModel

Partial Public Class Lista_factura
    Inherits Stimulsoft.Report.StiReport

#Region " Windows Form Designer generated code "

    Public Sub InitializeComponent6()
		Me.Text104.Page = Me.Page1
		Me.Text104.Parent = Me.Panel2
		Me.Text105.Page = Me.Page1
		Me.Text105.Parent = Me.Panel2
		Me.Text106.Page = Me.Page1
		Me.Text106.Parent = Me.Panel2
		Me.txtExpl1.Page = Me.Page1
		Me.txtExpl1.Parent = Me.Panel2
		Me.Text136.Page = Me.Page1
		Me.Text136.Parent = Me.Panel2
		Me.Text137.Page = Me.Page1
		Me.Text137.Parent = Me.Panel2
		Me.Text138.Page = Me.Page1
		Me.Text138.Parent = Me.Panel2
		Me.Text139.Page = Me.Page1
		Me.Text139.Parent = Me.Panel2
		Me.Text140.Page = Me.Page1
		Me.Text140.Parent = Me.Panel2
		Me.Text141.Page = Me.Page1
		Me.Text141.Parent = Me.Panel2
		Me.Text142.Page = Me.Page1
		Me.Text142.Parent = Me.Panel2
		Me.Text153.Page = Me.Page1
		Me.Text153.Parent = Me.Panel2
		Me.Text159.Page = Me.Page1
		Me.Text159.Parent = Me.Panel2
		Me.Text160.Page = Me.Page1
		Me.Text160.Parent = Me.Panel2
		Me.Text23.Page = Me.Page1
		Me.Text23.Parent = Me.Panel2
		Me.Text157.Page = Me.Page1
		Me.Text157.Parent = Me.Panel2
		Me.Text158.Page = Me.Page1
		Me.Text158.Parent = Me.Panel2
		Me.Text121.Page = Me.Page1
		Me.Text121.Parent = Me.Panel2
		Me.Text144.Page = Me.Page1
		Me.Text144.Parent = Me.Panel2
		Me.Text149.Page = Me.Page1
		Me.Text149.Parent = Me.Panel2
		Me.Text28.Page = Me.Page1
		Me.Text28.Parent = Me.Panel2
		Me.Text107.Page = Me.Page1
		Me.Text107.Parent = Me.Panel2
		Me.Text14.Page = Me.Page1
		Me.Text14.Parent = Me.Panel2
		Me.txtALTEXPL.Page = Me.Page1
		Me.txtALTEXPL.Parent = Me.Panel2
		Me.txtExpl3.Page = Me.Page1
		Me.txtExpl3.Parent = Me.Panel2
		Me.txtExpl4.Page = Me.Page1
		Me.txtExpl4.Parent = Me.Panel2
		Me.HorizontalLine17.Page = Me.Page1
		Me.HorizontalLine17.Parent = Me.Panel2
		Me.HorizontalLine18.Page = Me.Page1
		Me.HorizontalLine18.Parent = Me.Panel2
		Me.StartPointPrimitive31.Page = Me.Page1
		Me.StartPointPrimitive31.Parent = Me.Panel2
		Me.EndPointPrimitive31.Page = Me.Page1
		Me.EndPointPrimitive31.Parent = Me.Panel2
		Me.StartPointPrimitive29.Page = Me.Page1
		Me.StartPointPrimitive29.Parent = Me.Panel2
		Me.EndPointPrimitive29.Page = Me.Page1
		Me.EndPointPrimitive29.Parent = Me.Panel2
		Me.StartPointPrimitive3.Page = Me.Page1
		Me.StartPointPrimitive3.Parent = Me.Panel2
		Me.EndPointPrimitive3.Page = Me.Page1
		Me.EndPointPrimitive3.Parent = Me.Panel2
		Me.StartPointPrimitive5.Page = Me.Page1
		Me.StartPointPrimitive5.Parent = Me.Panel2
		Me.EndPointPrimitive5.Page = Me.Page1
		Me.EndPointPrimitive5.Parent = Me.Panel2
		Me.StartPointPrimitive7.Page = Me.Page1
		Me.StartPointPrimitive7.Parent = Me.Panel2
		Me.EndPointPrimitive7.Page = Me.Page1
		Me.EndPointPrimitive7.Parent = Me.Panel2
		Me.HorizontalLinePrimitive1.Page = Me.Page1
		Me.HorizontalLinePrimitive1.Parent = Me.Panel2
		Me.StartPointPrimitive8.Page = Me.Page1
		Me.StartPointPrimitive8.Parent = Me.Panel2
		Me.EndPointPrimitive8.Page = Me.Page1
		Me.EndPointPrimitive8.Parent = Me.Panel2
		Me.EndPointPrimitive23.Page = Me.Page1
		Me.EndPointPrimitive23.Parent = Me.Panel2
		Me.EndPointPrimitive16.Page = Me.Page1
		Me.EndPointPrimitive16.Parent = Me.Panel2
		Me.EndPointPrimitive17.Page = Me.Page1
		Me.EndPointPrimitive17.Parent = Me.Panel2
		Me.HorizontalLine1.Page = Me.Page1
		Me.HorizontalLine1.Parent = Me.Panel2
		Me.HorizontalLine3.Page = Me.Page1
		Me.HorizontalLine3.Parent = Me.Panel2
		Me.HorizontalLine4.Page = Me.Page1
		Me.HorizontalLine4.Parent = Me.Panel2
		Me.HorizontalLine5.Page = Me.Page1
		Me.HorizontalLine5.Parent = Me.Panel2
		Me.HorizontalLine6.Page = Me.Page1
		Me.HorizontalLine6.Parent = Me.Panel2
		Me.HorizontalLine7.Page = Me.Page1
		Me.HorizontalLine7.Parent = Me.Panel2
		Me.HorizontalLine9.Page = Me.Page1
		Me.HorizontalLine9.Parent = Me.Panel2
		Me.HorizontalLine10.Page = Me.Page1
		Me.HorizontalLine10.Parent = Me.Panel2
		Me.HorizontalLine11.Page = Me.Page1
		Me.HorizontalLine11.Parent = Me.Panel2
		Me.HorizontalLine2.Page = Me.Page1
		Me.HorizontalLine2.Parent = Me.Panel2
		Me.EndPointPrimitive42.Page = Me.Page1
		Me.EndPointPrimitive42.Parent = Me.Panel2
		Me.EndPointPrimitive15.Page = Me.Page1
		Me.EndPointPrimitive15.Parent = Me.Panel2
		Me.EndPointPrimitive19.Page = Me.Page1
		Me.EndPointPrimitive19.Parent = Me.Panel2
		Me.EndPointPrimitive22.Page = Me.Page1
		Me.EndPointPrimitive22.Parent = Me.Panel2
		Me.EndPointPrimitive18.Page = Me.Page1
		Me.EndPointPrimitive18.Parent = Me.Panel2
		Me.VerticalLine29.Page = Me.Page1
		Me.VerticalLine29.Parent = Me.Page1
		Me.VerticalLine31.Page = Me.Page1
		Me.VerticalLine31.Parent = Me.Page1
		Me.StartPointPrimitive36.Page = Me.Page1
		Me.StartPointPrimitive36.Parent = Me.Page1
		Me.StartPointPrimitive16.Page = Me.Page1
		Me.StartPointPrimitive16.Parent = Me.Page1
		Me.StartPointPrimitive17.Page = Me.Page1
		Me.StartPointPrimitive17.Parent = Me.Page1
		Me.StartPointPrimitive20.Page = Me.Page1
		Me.StartPointPrimitive20.Parent = Me.Page1
		Me.StartPointPrimitive21.Page = Me.Page1
		Me.StartPointPrimitive21.Parent = Me.Page1
		Me.StartPointPrimitive22.Page = Me.Page1
		Me.StartPointPrimitive22.Parent = Me.Page1
		Me.StartPointPrimitive23.Page = Me.Page1
		Me.StartPointPrimitive23.Parent = Me.Page1
		Me.StartPointPrimitive24.Page = Me.Page1
		Me.StartPointPrimitive24.Parent = Me.Page1
		Me.StartPointPrimitive25.Page = Me.Page1
		Me.StartPointPrimitive25.Parent = Me.Page1
		Me.StartPointPrimitive26.Page = Me.Page1
		Me.StartPointPrimitive26.Parent = Me.Page1
		Me.VerticalLine16.Page = Me.Page1
		Me.VerticalLine16.Parent = Me.Page1
		Me.VerticalLine17.Page = Me.Page1
		Me.VerticalLine17.Parent = Me.Page1
		Me.VerticalLine6.Page = Me.Page1
		Me.VerticalLine6.Parent = Me.Page1
		Me.EndPointPrimitive28.Page = Me.Page1
		Me.EndPointPrimitive28.Parent = Me.Page1
		Me.VerticalLinePrimitive1.Page = Me.Page1
		Me.VerticalLinePrimitive1.Parent = Me.Page1
		Me.VerticalLinePrimitive2.Page = Me.Page1
		Me.VerticalLinePrimitive2.Parent = Me.Page1
		Me.VerticalLinePrimitive3.Page = Me.Page1
		Me.VerticalLinePrimitive3.Parent = Me.Page1
		Me.VerticalLinePrimitive4.Page = Me.Page1
		Me.VerticalLinePrimitive4.Parent = Me.Page1
		Me.VerticalLinePrimitive5.Page = Me.Page1
		Me.VerticalLinePrimitive5.Parent = Me.Page1
		Me.VerticalLinePrimitive6.Page = Me.Page1
		Me.VerticalLinePrimitive6.Parent = Me.Page1
		Me.VerticalLinePrimitive7.Page = Me.Page1
		Me.VerticalLinePrimitive7.Parent = Me.Page1
		Me.VerticalLinePrimitive8.Page = Me.Page1
		Me.VerticalLinePrimitive8.Parent = Me.Page1
		Me.VerticalLinePrimitive11.Page = Me.Page1
		Me.VerticalLinePrimitive11.Parent = Me.Page1
		Me.VerticalLinePrimitive12.Page = Me.Page1
		Me.VerticalLinePrimitive12.Parent = Me.Page1
		Me.VerticalLinePrimitive13.Page = Me.Page1
		Me.VerticalLinePrimitive13.Parent = Me.Page1
		Me.VerticalLinePrimitive14.Page = Me.Page1
		Me.VerticalLinePrimitive14.Parent = Me.Page1
		Me.VerticalLinePrimitive15.Page = Me.Page1
		Me.VerticalLinePrimitive15.Parent = Me.Page1
		Me.VerticalLinePrimitive16.Page = Me.Page1
		Me.VerticalLinePrimitive16.Parent = Me.Page1
		Me.VerticalLinePrimitive17.Page = Me.Page1
		Me.VerticalLinePrimitive17.Parent = Me.Page1
		Me.VerticalLine3.Page = Me.Page1
		Me.VerticalLine3.Parent = Me.Page1
		Me.VerticalLine5.Page = Me.Page1
		Me.VerticalLine5.Parent = Me.Page1
		Me.VerticalLine7.Page = Me.Page1
		Me.VerticalLine7.Parent = Me.Page1
		Me.VerticalLine8.Page = Me.Page1
		Me.VerticalLine8.Parent = Me.Page1
		Me.VerticalLine9.Page = Me.Page1
		Me.VerticalLine9.Parent = Me.Page1
		Me.VerticalLine10.Page = Me.Page1
		Me.VerticalLine10.Parent = Me.Page1
		Me.Rectangle1.Page = Me.Page1
		Me.Rectangle1.Parent = Me.Page1
		Me.VerticalLinePrimitive10.Page = Me.Page1
		Me.VerticalLinePrimitive10.Parent = Me.Page1
		Me.StartPointPrimitive6.Page = Me.Page1
		Me.StartPointPrimitive6.Parent = Me.Page1
		AddHandler Me.EndRender, AddressOf Me.Lista_facturaWordsToEnd__EndRender
        Me.PageHeader1.Components.Clear()
        Me.PageHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text118, Me.Text156})
        Me.DataBand1.Components.Clear()
        Me.DataBand1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Image5})
        Me.Panel3.Components.Clear()
        Me.Panel3.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text17, Me.Text15, Me.Text9, Me.Text78, Me.Text24, Me.Text38, Me.Text25, Me.Text135, Me.StartPointPrimitive15, Me.StartPointPrimitive48, Me.StartPointPrimitive19})
        Me.Panel4.Components.Clear()
        Me.Panel4.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text154, Me.Text88})
        Me.GroupHeader1.Components.Clear()
        Me.GroupHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Panel3, Me.Image1, Me.Text11, Me.Text20, Me.Text40, Me.Text6, Me.Text37, Me.Text4, Me.lblCL, Me.txtCL, Me.Text13, Me.Text3, Me.Text46, Me.Text29, Me.Text30, Me.Text5, Me.Text10, Me.Text31, Me.Text2, Me.Text7, Me.Text27, Me.Text32, Me.Text33, Me.Text19, Me.Text56, Me.Text81, Me.Text82, Me.Text83, Me.Text84, Me.Text85, Me.Text86, Me.Text87, Me.Text89, Me.Text26, Me.Text90, Me.Text91, Me.Text92, Me.Text93, Me.Text94, Me.Text95, Me.Text96, Me.Text97, Me.Text115, Me.Text116, Me.txtInfcontr, Me.Text125, Me.Text126, Me.Text127, Me.Text128, Me.Text145, Me.Text146, Me.Text148, Me.Text150, Me.Text151, Me.Text152, Me.Text8, Me.Panel4, Me.Text77, Me.Text162, Me.Text163, Me.txtPcLuc, Me.HorizontalLine8, Me.StartPointPrimitive18, Me.EndPointPrimitive27, Me.EndPointPrimitive36, Me.EndPointPrimitive37, Me.EndPointPrimitive45, Me.EndPointPrimitive46, Me.EndPointPrimitive47, Me.EndPointPrimitive48, Me.EndPointPrimitive49, Me.EndPointPrimitive50, Me.HorizontalLine15, Me.EndPointPrimitive6, Me.HorizontalLinePrimitive4, Me.StartPointPrimitive11, Me.EndPointPrimitive11, Me.StartPointPrimitive12, Me.EndPointPrimitive12, Me.HorizontalLinePrimitive5, Me.StartPointPrimitive33, Me.StartPointPrimitive34, Me.EndPointPrimitive25, Me.HorizontalLinePrimitive13, Me.StartPointPrimitive30, Me.StartPointPrimitive28, Me.StartPointPrimitive27, Me.EndPointPrimitive24, Me.StartPointPrimitive32})
        Me.Data1.Components.Clear()
        Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text18, Me.Text47, Me.Text60, Me.Text62, Me.Text12, Me.Text61, Me.Text45, Me.Text132})
        Me.Panel1.Components.Clear()
        Me.Panel1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Image2, Me.Text119, Me.Text120, Me.Text129, Me.Text130, Me.Text131, Me.Text133, Me.Text134, Me.Text143, Me.Text147, Me.Text109, Me.Text110, Me.Text111, Me.Text112, Me.Text114, Me.Text117, Me.Text122, Me.Text123, Me.Text74, Me.Text59, Me.Text63, Me.Text64, Me.Text65, Me.Text66, Me.Text68, Me.Text69, Me.Text70, Me.Text72, Me.Text73, Me.Text75, Me.Text48, Me.Text50, Me.Text57, Me.Text58, Me.Text71, Me.Text76, Me.Text108, Me.Text113, Me.Image4, Me.Text161, Me.HorizontalLine25, Me.StartPointPrimitive38, Me.HorizontalLine26, Me.EndPointPrimitive30, Me.HorizontalLine28, Me.StartPointPrimitive39, Me.EndPointPrimitive32, Me.HorizontalLine32, Me.StartPointPrimitive40, Me.EndPointPrimitive33, Me.StartPointPrimitive41, Me.EndPointPrimitive34, Me.HorizontalLine12, Me.HorizontalLine14, Me.StartPointPrimitive13, Me.HorizontalLine16, Me.EndPointPrimitive13, Me.HorizontalLine19, Me.HorizontalLine21, Me.HorizontalLine22, Me.StartPointPrimitive35, Me.EndPointPrimitive26, Me.HorizontalLinePrimitive7, Me.HorizontalLinePrimitive2, Me.StartPointPrimitive9, Me.EndPointPrimitive9, Me.StartPointPrimitive10, Me.EndPointPrimitive10, Me.HorizontalLine13, Me.HorizontalLine24, Me.StartPointPrimitive42, Me.EndPointPrimitive35, Me.StartPointPrimitive43, Me.EndPointPrimitive38, Me.StartPointPrimitive44, Me.EndPointPrimitive39, Me.StartPointPrimitive46, Me.EndPointPrimitive40, Me.HorizontalLine20, Me.StartPointPrimitive47, Me.EndPointPrimitive41, Me.HorizontalLinePrimitive3})
        Me.Panel2.Components.Clear()
        Me.Panel2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Image3, Me.Text16, Me.Text21, Me.Text22, Me.Text34, Me.Text35, Me.Text36, Me.Text39, Me.Text41, Me.Text42, Me.Text49, Me.Text52, Me.Text53, Me.Text54, Me.Text55, Me.Text80, Me.Text67, Me.Text79, Me.txtExpl2, Me.Text99, Me.Text100, Me.Text101, Me.Text102, Me.Text103, Me.Text104, Me.Text105, Me.Text106, Me.txtExpl1, Me.Text136, Me.Text137, Me.Text138, Me.Text139, Me.Text140, Me.Text141, Me.Text142, Me.Text153, Me.Text159, Me.Text160, Me.Text23, Me.Text157, Me.Text158, Me.Text121, Me.Text144, Me.Text149, Me.Text28, Me.Text107, Me.Text14, Me.txtALTEXPL, Me.txtExpl3, Me.txtExpl4, Me.HorizontalLine17, Me.HorizontalLine18, Me.StartPointPrimitive31, Me.EndPointPrimitive31, Me.StartPointPrimitive29, Me.EndPointPrimitive29, Me.StartPointPrimitive3, Me.EndPointPrimitive3, Me.StartPointPrimitive5, Me.EndPointPrimitive5, Me.StartPointPrimitive7, Me.EndPointPrimitive7, Me.HorizontalLinePrimitive1, Me.StartPointPrimitive8, Me.EndPointPrimitive8, Me.EndPointPrimitive23, Me.EndPointPrimitive16, Me.EndPointPrimitive17, Me.HorizontalLine1, Me.HorizontalLine3, Me.HorizontalLine4, Me.HorizontalLine5, Me.HorizontalLine6, Me.HorizontalLine7, Me.HorizontalLine9, Me.HorizontalLine10, Me.HorizontalLine11, Me.HorizontalLine2, Me.EndPointPrimitive42, Me.EndPointPrimitive15, Me.EndPointPrimitive19, Me.EndPointPrimitive22, Me.EndPointPrimitive18})
        Me.GroupFooter1.Components.Clear()
        Me.GroupFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Panel1, Me.Panel2})
		Me.Page1.Components.Clear()
		Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.PageHeader1, Me.GroupHeaderBand1, Me.DataBand1, Me.GroupHeader1, Me.Data1, Me.GroupFooter1, Me.VerticalLine29, Me.VerticalLine31, Me.StartPointPrimitive36, Me.StartPointPrimitive16, Me.StartPointPrimitive17, Me.StartPointPrimitive20, Me.StartPointPrimitive21, Me.StartPointPrimitive22, Me.StartPointPrimitive23, Me.StartPointPrimitive24, Me.StartPointPrimitive25, Me.StartPointPrimitive26, Me.VerticalLine16, Me.VerticalLine17, Me.VerticalLine6, Me.EndPointPrimitive28, Me.VerticalLinePrimitive1, Me.VerticalLinePrimitive2, Me.VerticalLinePrimitive3, Me.VerticalLinePrimitive4, Me.VerticalLinePrimitive5, Me.VerticalLinePrimitive6, Me.VerticalLinePrimitive7, Me.VerticalLinePrimitive8, Me.VerticalLinePrimitive11, Me.VerticalLinePrimitive12, Me.VerticalLinePrimitive13, Me.VerticalLinePrimitive14, Me.VerticalLinePrimitive15, Me.VerticalLinePrimitive16, Me.VerticalLinePrimitive17, Me.VerticalLine3, Me.VerticalLine5, Me.VerticalLine7, Me.VerticalLine8, Me.VerticalLine9, Me.VerticalLine10, Me.Rectangle1, Me.VerticalLinePrimitive10, Me.StartPointPrimitive6})
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
        Me.Dictionary.Relations.Add(Me.Parentrel_fc_data)
        Me.wtbl.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("CANTITATE", "CANTITATE", "CANTITATE", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("UM", "UM", "UM", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CONT_PROD", "CONT_PROD", "CONT_PROD", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("PRET_EAT", "PRET_EAT", "PRET_EAT", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PRET_EA", "PRET_EA", "PRET_EA", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ADAOS", "ADAOS", "ADAOS", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("DPRODUS", "DPRODUS", "DPRODUS", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DATA_FACT", "DATA_FACT", "DATA_FACT", GetType(Date)), New Stimulsoft.Report.Dictionary.StiDataColumn("P_TVA_E", "P_TVA_E", "P_TVA_E", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_PROD", "ID_PROD", "ID_PROD", GetType(Long)), New Stimulsoft.Report.Dictionary.StiDataColumn("POZ", "POZ", "POZ", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_DOC", "ID_DOC", "ID_DOC", GetType(Long)), New Stimulsoft.Report.Dictionary.StiDataColumn("POZVIS", "POZVIS", "POZVIS", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("INVIZF", "INVIZF", "INVIZF", GetType(Short)), New Stimulsoft.Report.Dictionary.StiDataColumn("TXTTVA", "TXTTVA", "TXTTVA", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("TVAPOZ", "TVAPOZ", "TVAPOZ", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("VALPOZ", "VALPOZ", "VALPOZ", GetType(Decimal))})
        Me.DataSources.Add(Me.wtbl)
        Me.tbfc.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("ID", "ID", "ID", GetType(Long)), New Stimulsoft.Report.Dictionary.StiDataColumn("NR_DOC", "NR_DOC", "NR_DOC", GetType(Long)), New Stimulsoft.Report.Dictionary.StiDataColumn("NR_FACT", "NR_FACT", "NR_FACT", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DEN_CL", "DEN_CL", "DEN_CL", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_GEST", "ID_GEST", "ID_GEST", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DATA_FACT", "DATA_FACT", "DATA_FACT", GetType(Date)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_CF", "ID_CF", "ID_CF", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("GS_DEN", "GS_DEN", "GS_DEN", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CIF", "CIF", "CIF", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ADRESA", "ADRESA", "ADRESA", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("LOCALITATE", "LOCALITATE", "LOCALITATE", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("JUDET", "JUDET", "JUDET", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CONT", "CONT", "CONT", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("BANCA", "BANCA", "BANCA", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("NR_REGCM", "NR_REGCM", "NR_REGCM", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("EXPLICAVIZ", "EXPLICAVIZ", "EXPLICAVIZ", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DEN_AGENT", "DEN_AGENT", "DEN_AGENT", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("wTBz_pzT", "wTBz_pzT", "wTBz_pzT", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("wTTVA_pzT", "wTTVA_pzT", "wTTVA_pzT", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("wnrPozitii", "wnrPozitii", "wnrPozitii", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("wExpl_F1", "wExpl_F1", "wExpl_F1", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("wExpl_F2", "wExpl_F2", "wExpl_F2", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("varInfAchit", "varInfAchit", "varInfAchit", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("wIntcmFC", "wIntcmFC", "wIntcmFC", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CUCH", "CUCH", "CUCH", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("wNR_CHIT", "wNR_CHIT", "wNR_CHIT", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("wDATA_CHIT", "wDATA_CHIT", "wDATA_CHIT", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMACHIT", "SUMACHIT", "SUMACHIT", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("wSeriaCH", "wSeriaCH", "wSeriaCH", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("wTotSumaW", "wTotSumaW", "wTotSumaW", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("APL_TI", "APL_TI", "APL_TI", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DATASCAD", "DATASCAD", "DATASCAD", GetType(Date)), New Stimulsoft.Report.Dictionary.StiDataColumn("DEN_EXPED", "DEN_EXPED", "DEN_EXPED", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("EX_SERIE_B", "EX_SERIE_B", "EX_SERIE_B", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("EX_NR_B", "EX_NR_B", "EX_NR_B", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ELIBERAT_B", "ELIBERAT_B", "ELIBERAT_B", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("MIJLOC_AUTO", "MIJLOC_AUTO", "MIJLOC_AUTO", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("MIJLOC_AUTO_NR", "MIJLOC_AUTO_NR", "MIJLOC_AUTO_NR", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DATA_E", "DATA_E", "DATA_E", GetType(Date)), New Stimulsoft.Report.Dictionary.StiDataColumn("ORA_E", "ORA_E", "ORA_E", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CONTRACT", "CONTRACT", "CONTRACT", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CONT1", "CONT1", "CONT1", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("BANCA1", "BANCA1", "BANCA1", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CONT2", "CONT2", "CONT2", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("BANCA2", "BANCA2", "BANCA2", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CONT3", "CONT3", "CONT3", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("BANCA3", "BANCA3", "BANCA3", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CONT4", "CONT4", "CONT4", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("BANCA4", "BANCA4", "BANCA4", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("PROCTVAPZ", "PROCTVAPZ", "PROCTVAPZ", GetType(Short)), New Stimulsoft.Report.Dictionary.StiDataColumn("CURSE", "CURSE", "CURSE", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("TXCVVALUT", "TXCVVALUT", "TXCVVALUT", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("TXCURS", "TXCURS", "TXCURS", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("TXINTRACOM", "TXINTRACOM", "TXINTRACOM", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID2", "ID2", "ID2", GetType(Long)), New Stimulsoft.Report.Dictionary.StiDataColumn("COTATVA", "COTATVA", "COTATVA", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("SERIE", "SERIE", "SERIE", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("INENG", "INENG", "INENG", GetType(Byte)), New Stimulsoft.Report.Dictionary.StiDataColumn("AFISGDPR", "AFISGDPR", "AFISGDPR", GetType(Byte)), New Stimulsoft.Report.Dictionary.StiDataColumn("ALTEXPL", "ALTEXPL", "ALTEXPL", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("wExpl_F3", "wExpl_F3", "wExpl_F3", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("wExpl_F4", "wExpl_F4", "wExpl_F4", GetType(String))})
        Me.DataSources.Add(Me.tbfc)
    End Sub
#End Region

End Class
