Imports Stimulsoft.Report
Imports Stimulsoft.Report.Components
Partial Public Class StatCO
    Inherits Stimulsoft.Report.StiReport

#Region " StiReport Designer generated code - do not modify"
    Public Sub InitializeComponent3()
        Me.StartPointPrimitive4.Parent = Me.PageHeaderBand1
        Me.StartPointPrimitive5.Page = Me.Page1
        Me.StartPointPrimitive5.Parent = Me.PageHeaderBand1
        Me.StartPointPrimitive6.Page = Me.Page1
        Me.StartPointPrimitive6.Parent = Me.PageHeaderBand1
        Me.StartPointPrimitive7.Page = Me.Page1
        Me.StartPointPrimitive7.Parent = Me.PageHeaderBand1
        Me.StartPointPrimitive8.Page = Me.Page1
        Me.StartPointPrimitive8.Parent = Me.PageHeaderBand1
        Me.StartPointPrimitive9.Page = Me.Page1
        Me.StartPointPrimitive9.Parent = Me.PageHeaderBand1
        Me.StartPointPrimitive10.Page = Me.Page1
        Me.StartPointPrimitive10.Parent = Me.PageHeaderBand1
        Me.StartPointPrimitive11.Page = Me.Page1
        Me.StartPointPrimitive11.Parent = Me.PageHeaderBand1
        Me.HorizontalLine2.Page = Me.Page1
        Me.HorizontalLine2.Parent = Me.PageHeaderBand1
        Me.EndPointPrimitive1.Page = Me.Page1
        Me.EndPointPrimitive1.Parent = Me.PageHeaderBand1
        Me.EndPointPrimitive2.Page = Me.Page1
        Me.EndPointPrimitive2.Parent = Me.PageHeaderBand1
        Me.EndPointPrimitive3.Page = Me.Page1
        Me.EndPointPrimitive3.Parent = Me.PageHeaderBand1
        Me.EndPointPrimitive4.Page = Me.Page1
        Me.EndPointPrimitive4.Parent = Me.PageHeaderBand1
        Me.EndPointPrimitive5.Page = Me.Page1
        Me.EndPointPrimitive5.Parent = Me.PageHeaderBand1
        Me.EndPointPrimitive6.Page = Me.Page1
        Me.EndPointPrimitive6.Parent = Me.PageHeaderBand1
        Me.EndPointPrimitive7.Page = Me.Page1
        Me.EndPointPrimitive7.Parent = Me.PageHeaderBand1
        Me.EndPointPrimitive8.Page = Me.Page1
        Me.EndPointPrimitive8.Parent = Me.PageHeaderBand1
        Me.EndPointPrimitive9.Page = Me.Page1
        Me.EndPointPrimitive9.Parent = Me.PageHeaderBand1
        Me.EndPointPrimitive10.Page = Me.Page1
        Me.EndPointPrimitive10.Parent = Me.PageHeaderBand1
        Me.EndPointPrimitive11.Page = Me.Page1
        Me.EndPointPrimitive11.Parent = Me.PageHeaderBand1
        Me.Data1.Page = Me.Page1
        Me.Data1.Parent = Me.Page1
        Me.Text26.Page = Me.Page1
        Me.Text26.Parent = Me.Data1
        Me.Text1.Page = Me.Page1
        Me.Text1.Parent = Me.Data1
        Me.Text16.Page = Me.Page1
        Me.Text16.Parent = Me.Data1
        Me.Text17.Page = Me.Page1
        Me.Text17.Parent = Me.Data1
        Me.Text18.Page = Me.Page1
        Me.Text18.Parent = Me.Data1
        Me.Text30.Page = Me.Page1
        Me.Text30.Parent = Me.Data1
        Me.Text31.Page = Me.Page1
        Me.Text31.Parent = Me.Data1
        Me.Text33.Page = Me.Page1
        Me.Text33.Parent = Me.Data1
        Me.Text34.Page = Me.Page1
        Me.Text34.Parent = Me.Data1
        Me.Text35.Page = Me.Page1
        Me.Text35.Parent = Me.Data1
        Me.Text37.Page = Me.Page1
        Me.Text37.Parent = Me.Data1
        Me.Text38.Page = Me.Page1
        Me.Text38.Parent = Me.Data1
        Me.Text39.Page = Me.Page1
        Me.Text39.Parent = Me.Data1
        Me.Text40.Page = Me.Page1
        Me.Text40.Parent = Me.Data1
        Me.Text41.Page = Me.Page1
        Me.Text41.Parent = Me.Data1
        Me.Text42.Page = Me.Page1
        Me.Text42.Parent = Me.Data1
        Me.Text49.Page = Me.Page1
        Me.Text49.Parent = Me.Data1
        Me.Text29.Page = Me.Page1
        Me.Text29.Parent = Me.Data1
        Me.Text28.Page = Me.Page1
        Me.Text28.Parent = Me.Data1
        Me.Text36.Page = Me.Page1
        Me.Text36.Parent = Me.Data1
        Me.Text43.Page = Me.Page1
        Me.Text43.Parent = Me.Data1
        Me.Text44.Page = Me.Page1
        Me.Text44.Parent = Me.Data1
        Me.Text15.Page = Me.Page1
        Me.Text15.Parent = Me.Data1
        Me.Text59.Page = Me.Page1
        Me.Text59.Parent = Me.Data1
        Me.Text60.Page = Me.Page1
        Me.Text60.Parent = Me.Data1
        Me.Text61.Page = Me.Page1
        Me.Text61.Parent = Me.Data1
        Me.Text62.Page = Me.Page1
        Me.Text62.Parent = Me.Data1
        Me.Text63.Page = Me.Page1
        Me.Text63.Parent = Me.Data1
        Me.EndPointPrimitive14.Page = Me.Page1
        Me.EndPointPrimitive14.Parent = Me.Data1
        Me.EndPointPrimitive15.Page = Me.Page1
        Me.EndPointPrimitive15.Parent = Me.Data1
        Me.EndPointPrimitive16.Page = Me.Page1
        Me.EndPointPrimitive16.Parent = Me.Data1
        Me.EndPointPrimitive17.Page = Me.Page1
        Me.EndPointPrimitive17.Parent = Me.Data1
        Me.EndPointPrimitive18.Page = Me.Page1
        Me.EndPointPrimitive18.Parent = Me.Data1
        Me.EndPointPrimitive20.Page = Me.Page1
        Me.EndPointPrimitive20.Parent = Me.Data1
        Me.EndPointPrimitive21.Page = Me.Page1
        Me.EndPointPrimitive21.Parent = Me.Data1
        Me.EndPointPrimitive22.Page = Me.Page1
        Me.EndPointPrimitive22.Parent = Me.Data1
        Me.EndPointPrimitive23.Page = Me.Page1
        Me.EndPointPrimitive23.Parent = Me.Data1
        Me.EndPointPrimitive24.Page = Me.Page1
        Me.EndPointPrimitive24.Parent = Me.Data1
        Me.EndPointPrimitive26.Page = Me.Page1
        Me.EndPointPrimitive26.Parent = Me.Data1
        Me.HorizontalLine4.Page = Me.Page1
        Me.HorizontalLine4.Parent = Me.Data1
        Me.HorizontalLine3.Page = Me.Page1
        Me.HorizontalLine3.Parent = Me.Data1
        Me.StartPointPrimitive17.Page = Me.Page1
        Me.StartPointPrimitive17.Parent = Me.Data1
        Me.StartPointPrimitive18.Page = Me.Page1
        Me.StartPointPrimitive18.Parent = Me.Data1
        Me.StartPointPrimitive15.Page = Me.Page1
        Me.StartPointPrimitive15.Parent = Me.Data1
        Me.StartPointPrimitive14.Page = Me.Page1
        Me.StartPointPrimitive14.Parent = Me.Data1
        Me.StartPointPrimitive20.Page = Me.Page1
        Me.StartPointPrimitive20.Parent = Me.Data1
        Me.StartPointPrimitive21.Page = Me.Page1
        Me.StartPointPrimitive21.Parent = Me.Data1
        Me.StartPointPrimitive22.Page = Me.Page1
        Me.StartPointPrimitive22.Parent = Me.Data1
        Me.StartPointPrimitive23.Page = Me.Page1
        Me.StartPointPrimitive23.Parent = Me.Data1
        Me.StartPointPrimitive24.Page = Me.Page1
        Me.StartPointPrimitive24.Parent = Me.Data1
        Me.StartPointPrimitive26.Page = Me.Page1
        Me.StartPointPrimitive26.Parent = Me.Data1
        Me.StartPointPrimitive16.Page = Me.Page1
        Me.StartPointPrimitive16.Parent = Me.Data1
        Me.ReportSummary1.Page = Me.Page1
        Me.ReportSummary1.Parent = Me.Page1
        Me.Text154.Page = Me.Page1
        Me.Text154.Parent = Me.ReportSummary1
        Me.Text45.Page = Me.Page1
        Me.Text45.Parent = Me.ReportSummary1
        Me.Text48.Page = Me.Page1
        Me.Text48.Parent = Me.ReportSummary1
        Me.Text64.Page = Me.Page1
        Me.Text64.Parent = Me.ReportSummary1
        Me.VerticalLine14.Page = Me.Page1
        Me.VerticalLine14.Parent = Me.Page1
        Me.VerticalLine15.Page = Me.Page1
        Me.VerticalLine15.Parent = Me.Page1
        Me.VerticalLine16.Page = Me.Page1
        Me.VerticalLine16.Parent = Me.Page1
        Me.VerticalLine18.Page = Me.Page1
        Me.VerticalLine18.Parent = Me.Page1
        Me.VerticalLine20.Page = Me.Page1
        Me.VerticalLine20.Parent = Me.Page1
        Me.VerticalLine21.Page = Me.Page1
        Me.VerticalLine21.Parent = Me.Page1
        Me.VerticalLine22.Page = Me.Page1
        Me.VerticalLine22.Parent = Me.Page1
        Me.VerticalLine23.Page = Me.Page1
        Me.VerticalLine23.Parent = Me.Page1
        Me.VerticalLine24.Page = Me.Page1
        Me.VerticalLine24.Parent = Me.Page1
        Me.VerticalLine26.Page = Me.Page1
        Me.VerticalLine26.Parent = Me.Page1
        Me.VerticalLine17.Page = Me.Page1
        Me.VerticalLine17.Parent = Me.Page1
        Me.VerticalLine1.Page = Me.Page1
        Me.VerticalLine1.Parent = Me.Page1
        Me.VerticalLine2.Page = Me.Page1
        Me.VerticalLine2.Parent = Me.Page1
        Me.VerticalLine4.Page = Me.Page1
        Me.VerticalLine4.Parent = Me.Page1
        Me.VerticalLine5.Page = Me.Page1
        Me.VerticalLine5.Parent = Me.Page1
        Me.VerticalLine6.Page = Me.Page1
        Me.VerticalLine6.Parent = Me.Page1
        Me.VerticalLine7.Page = Me.Page1
        Me.VerticalLine7.Parent = Me.Page1
        Me.VerticalLine8.Page = Me.Page1
        Me.VerticalLine8.Parent = Me.Page1
        Me.VerticalLine9.Page = Me.Page1
        Me.VerticalLine9.Parent = Me.Page1
        Me.VerticalLine10.Page = Me.Page1
        Me.VerticalLine10.Parent = Me.Page1
        Me.VerticalLine11.Page = Me.Page1
        Me.VerticalLine11.Parent = Me.Page1
        Me.VerticalLine13.Page = Me.Page1
        Me.VerticalLine13.Parent = Me.Page1
        AddHandler Me.EndRender, AddressOf Me.StatCOWordsToEnd__EndRender
        Me.ReportTitle1.Components.Clear()
        Me.ReportTitle1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text2, Me.Text46, Me.Text27, Me.Text47})
        Me.PageFooter1.Components.Clear()
        Me.PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text50, Me.Text51})
        Me.PageHeaderBand1.Components.Clear()
        Me.PageHeaderBand1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text3, _
                    Me.Text4, _
                    Me.Text5, _
                    Me.Text7, _
                    Me.Text8, _
                    Me.Text9, _
                    Me.Text10, _
                    Me.Text11, _
                    Me.Text12, _
                    Me.Text13, _
                    Me.Text14, _
                    Me.Text19, _
                    Me.Text20, _
                    Me.Text21, _
                    Me.Text22, _
                    Me.Text23, _
                    Me.Text24, _
                    Me.Text25, _
                    Me.Text32, _
                    Me.Text69, _
                    Me.Text70, _
                    Me.Text52, _
                    Me.Text53, _
                    Me.Text54, _
                    Me.Text55, _
                    Me.Text56, _
                    Me.Text57, _
                    Me.Text58, _
                    Me.HorizontalLine1, _
                    Me.StartPointPrimitive1, _
                    Me.StartPointPrimitive2, _
                    Me.StartPointPrimitive3, _
                    Me.StartPointPrimitive4, _
                    Me.StartPointPrimitive5, _
                    Me.StartPointPrimitive6, _
                    Me.StartPointPrimitive7, _
                    Me.StartPointPrimitive8, _
                    Me.StartPointPrimitive9, _
                    Me.StartPointPrimitive10, _
                    Me.StartPointPrimitive11, _
                    Me.HorizontalLine2, _
                    Me.EndPointPrimitive1, _
                    Me.EndPointPrimitive2, _
                    Me.EndPointPrimitive3, _
                    Me.EndPointPrimitive4, _
                    Me.EndPointPrimitive5, _
                    Me.EndPointPrimitive6, _
                    Me.EndPointPrimitive7, _
                    Me.EndPointPrimitive8, _
                    Me.EndPointPrimitive9, _
                    Me.EndPointPrimitive10, _
                    Me.EndPointPrimitive11})
        Me.Data1.Components.Clear()
        Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text26, _
                    Me.Text1, _
                    Me.Text16, _
                    Me.Text17, _
                    Me.Text18, _
                    Me.Text30, _
                    Me.Text31, _
                    Me.Text33, _
                    Me.Text34, _
                    Me.Text35, _
                    Me.Text37, _
                    Me.Text38, _
                    Me.Text39, _
                    Me.Text40, _
                    Me.Text41, _
                    Me.Text42, _
                    Me.Text49, _
                    Me.Text29, _
                    Me.Text28, _
                    Me.Text36, _
                    Me.Text43, _
                    Me.Text44, _
                    Me.Text15, _
                    Me.Text59, _
                    Me.Text60, _
                    Me.Text61, _
                    Me.Text62, _
                    Me.Text63, _
                    Me.EndPointPrimitive14, _
                    Me.EndPointPrimitive15, _
                    Me.EndPointPrimitive16, _
                    Me.EndPointPrimitive17, _
                    Me.EndPointPrimitive18, _
                    Me.EndPointPrimitive20, _
                    Me.EndPointPrimitive21, _
                    Me.EndPointPrimitive22, _
                    Me.EndPointPrimitive23, _
                    Me.EndPointPrimitive24, _
                    Me.EndPointPrimitive26, _
                    Me.HorizontalLine4, _
                    Me.HorizontalLine3, _
                    Me.StartPointPrimitive17, _
                    Me.StartPointPrimitive18, _
                    Me.StartPointPrimitive15, _
                    Me.StartPointPrimitive14, _
                    Me.StartPointPrimitive20, _
                    Me.StartPointPrimitive21, _
                    Me.StartPointPrimitive22, _
                    Me.StartPointPrimitive23, _
                    Me.StartPointPrimitive24, _
                    Me.StartPointPrimitive26, _
                    Me.StartPointPrimitive16})
        Me.ReportSummary1.Components.Clear()
        Me.ReportSummary1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text154, Me.Text45, Me.Text48, Me.Text64})
        Me.Page1.Components.Clear()
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.ReportTitle1, _
                    Me.PageFooter1, _
                    Me.PageHeaderBand1, _
                    Me.Data1, _
                    Me.ReportSummary1, _
                    Me.VerticalLine14, _
                    Me.VerticalLine15, _
                    Me.VerticalLine16, _
                    Me.VerticalLine18, _
                    Me.VerticalLine20, _
                    Me.VerticalLine21, _
                    Me.VerticalLine22, _
                    Me.VerticalLine23, _
                    Me.VerticalLine24, _
                    Me.VerticalLine26, _
                    Me.VerticalLine17, _
                    Me.VerticalLine1, _
                    Me.VerticalLine2, _
                    Me.VerticalLine4, _
                    Me.VerticalLine5, _
                    Me.VerticalLine6, _
                    Me.VerticalLine7, _
                    Me.VerticalLine8, _
                    Me.VerticalLine9, _
                    Me.VerticalLine10, _
                    Me.VerticalLine11, _
                    Me.VerticalLine13})
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
        Me.wtbl.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("NUME", "NUME", "NUME", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DATA_I", "DATA_I", "DATA_I", GetType(DateTime)), New Stimulsoft.Report.Dictionary.StiDataColumn("DATA_F", "DATA_F", "DATA_F", GetType(DateTime)), New Stimulsoft.Report.Dictionary.StiDataColumn("PRIMA", "PRIMA", "PRIMA", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SAL_INC", "SAL_INC", "SAL_INC", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMA_VECHIME", "SUMA_VECHIME", "SUMA_VECHIME", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("NR_ZILE", "NR_ZILE", "NR_ZILE", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMA_SPORURI", "SUMA_SPORURI", "SUMA_SPORURI", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("IND_ZI", "IND_ZI", "IND_ZI", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("BRUT", "BRUT", "BRUT", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SOMAJ", "SOMAJ", "SOMAJ", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SANATATE", "SANATATE", "SANATATE", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PENSIE", "PENSIE", "PENSIE", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("NET", "NET", "NET", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("DEDUCERE", "DEDUCERE", "DEDUCERE", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("IMPOZIT", "IMPOZIT", "IMPOZIT", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ALTE_RETINERI", "ALTE_RETINERI", "ALTE_RETINERI", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("REST_CALCULAT", "REST_CALCULAT", "REST_CALCULAT", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("VENIT_IMPOZ", "VENIT_IMPOZ", "VENIT_IMPOZ", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("MARCA", "MARCA", "MARCA", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ZI_1", "ZI_1", "ZI_1", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("ZI_2", "ZI_2", "ZI_2", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("ZI_3", "ZI_3", "ZI_3", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("VEN_1", "VEN_1", "VEN_1", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("VEN_2", "VEN_2", "VEN_2", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("VEN_3", "VEN_3", "VEN_3", GetType(Double))})
        Me.DataSources.Add(Me.wtbl)

    End Sub
#End Region

End Class
