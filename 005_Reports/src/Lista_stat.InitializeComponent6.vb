Partial Public Class Lista_stat
    Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent6()
        Me.StartPointPrimitive19.Parent = Me.Data1
        Me.EndPointPrimitive19.Page = Me.Page1
        Me.EndPointPrimitive19.Parent = Me.Data1
        Me.StartPointPrimitive20.Page = Me.Page1
        Me.StartPointPrimitive20.Parent = Me.Data1
        Me.EndPointPrimitive20.Page = Me.Page1
        Me.EndPointPrimitive20.Parent = Me.Data1
        Me.StartPointPrimitive21.Page = Me.Page1
        Me.StartPointPrimitive21.Parent = Me.Data1
        Me.EndPointPrimitive21.Page = Me.Page1
        Me.EndPointPrimitive21.Parent = Me.Data1
        Me.StartPointPrimitive22.Page = Me.Page1
        Me.StartPointPrimitive22.Parent = Me.Data1
        Me.EndPointPrimitive22.Page = Me.Page1
        Me.EndPointPrimitive22.Parent = Me.Data1
        Me.StartPointPrimitive23.Page = Me.Page1
        Me.StartPointPrimitive23.Parent = Me.Data1
        Me.EndPointPrimitive23.Page = Me.Page1
        Me.EndPointPrimitive23.Parent = Me.Data1
        Me.StartPointPrimitive24.Page = Me.Page1
        Me.StartPointPrimitive24.Parent = Me.Data1
        Me.EndPointPrimitive24.Page = Me.Page1
        Me.EndPointPrimitive24.Parent = Me.Data1
        Me.StartPointPrimitive25.Page = Me.Page1
        Me.StartPointPrimitive25.Parent = Me.Data1
        Me.EndPointPrimitive25.Page = Me.Page1
        Me.EndPointPrimitive25.Parent = Me.Data1
        Me.StartPointPrimitive26.Page = Me.Page1
        Me.StartPointPrimitive26.Parent = Me.Data1
        Me.EndPointPrimitive26.Page = Me.Page1
        Me.EndPointPrimitive26.Parent = Me.Data1
        Me.StartPointPrimitive27.Page = Me.Page1
        Me.StartPointPrimitive27.Parent = Me.Data1
        Me.EndPointPrimitive27.Page = Me.Page1
        Me.EndPointPrimitive27.Parent = Me.Data1
        Me.StartPointPrimitive28.Page = Me.Page1
        Me.StartPointPrimitive28.Parent = Me.Data1
        Me.EndPointPrimitive28.Page = Me.Page1
        Me.EndPointPrimitive28.Parent = Me.Data1
        Me.StartPointPrimitive29.Page = Me.Page1
        Me.StartPointPrimitive29.Parent = Me.Data1
        Me.EndPointPrimitive29.Page = Me.Page1
        Me.EndPointPrimitive29.Parent = Me.Data1
        Me.StartPointPrimitive30.Page = Me.Page1
        Me.StartPointPrimitive30.Parent = Me.Data1
        Me.EndPointPrimitive30.Page = Me.Page1
        Me.EndPointPrimitive30.Parent = Me.Data1
        Me.HorizontalLine1.Page = Me.Page1
        Me.HorizontalLine1.Parent = Me.Data1
        Me.GroupFooter1.Page = Me.Page1
        Me.GroupFooter1.Parent = Me.Page1
        Me.Text89.Page = Me.Page1
        Me.Text89.Parent = Me.GroupFooter1
        Me.Text91.Page = Me.Page1
        Me.Text91.Parent = Me.GroupFooter1
        Me.Text92.Page = Me.Page1
        Me.Text92.Parent = Me.GroupFooter1
        Me.Text93.Page = Me.Page1
        Me.Text93.Parent = Me.GroupFooter1
        Me.Text94.Page = Me.Page1
        Me.Text94.Parent = Me.GroupFooter1
        Me.Text99.Page = Me.Page1
        Me.Text99.Parent = Me.GroupFooter1
        Me.Text100.Page = Me.Page1
        Me.Text100.Parent = Me.GroupFooter1
        Me.Text101.Page = Me.Page1
        Me.Text101.Parent = Me.GroupFooter1
        Me.Text102.Page = Me.Page1
        Me.Text102.Parent = Me.GroupFooter1
        Me.Text106.Page = Me.Page1
        Me.Text106.Parent = Me.GroupFooter1
        Me.Text107.Page = Me.Page1
        Me.Text107.Parent = Me.GroupFooter1
        Me.Text108.Page = Me.Page1
        Me.Text108.Parent = Me.GroupFooter1
        Me.Text109.Page = Me.Page1
        Me.Text109.Parent = Me.GroupFooter1
        Me.Text111.Page = Me.Page1
        Me.Text111.Parent = Me.GroupFooter1
        Me.Text112.Page = Me.Page1
        Me.Text112.Parent = Me.GroupFooter1
        Me.Text113.Page = Me.Page1
        Me.Text113.Parent = Me.GroupFooter1
        Me.Text114.Page = Me.Page1
        Me.Text114.Parent = Me.GroupFooter1
        Me.Text115.Page = Me.Page1
        Me.Text115.Parent = Me.GroupFooter1
        Me.Text116.Page = Me.Page1
        Me.Text116.Parent = Me.GroupFooter1
        Me.Text117.Page = Me.Page1
        Me.Text117.Parent = Me.GroupFooter1
        Me.Text118.Page = Me.Page1
        Me.Text118.Parent = Me.GroupFooter1
        Me.Text119.Page = Me.Page1
        Me.Text119.Parent = Me.GroupFooter1
        Me.Text120.Page = Me.Page1
        Me.Text120.Parent = Me.GroupFooter1
        Me.Text121.Page = Me.Page1
        Me.Text121.Parent = Me.GroupFooter1
        Me.Text122.Page = Me.Page1
        Me.Text122.Parent = Me.GroupFooter1
        Me.Text123.Page = Me.Page1
        Me.Text123.Parent = Me.GroupFooter1
        Me.Text124.Page = Me.Page1
        Me.Text124.Parent = Me.GroupFooter1
        Me.Text125.Page = Me.Page1
        Me.Text125.Parent = Me.GroupFooter1
        Me.Text126.Page = Me.Page1
        Me.Text126.Parent = Me.GroupFooter1
        Me.Text127.Page = Me.Page1
        Me.Text127.Parent = Me.GroupFooter1
        Me.Text153.Page = Me.Page1
        Me.Text153.Parent = Me.GroupFooter1
        Me.Text185.Page = Me.Page1
        Me.Text185.Parent = Me.GroupFooter1
        Me.Text110.Page = Me.Page1
        Me.Text110.Parent = Me.GroupFooter1
        Me.Text172.Page = Me.Page1
        Me.Text172.Parent = Me.GroupFooter1
        Me.Text150.Page = Me.Page1
        Me.Text150.Parent = Me.GroupFooter1
        Me.Text157.Page = Me.Page1
        Me.Text157.Parent = Me.GroupFooter1
        Me.ReportSummary1.Page = Me.Page1
        Me.ReportSummary1.Parent = Me.Page1
        Me.Text43.Page = Me.Page1
        Me.Text43.Parent = Me.ReportSummary1
        Me.Text95.Page = Me.Page1
        Me.Text95.Parent = Me.ReportSummary1
        Me.Text97.Page = Me.Page1
        Me.Text97.Parent = Me.ReportSummary1
        Me.Text98.Page = Me.Page1
        Me.Text98.Parent = Me.ReportSummary1
        Me.Text104.Page = Me.Page1
        Me.Text104.Parent = Me.ReportSummary1
        Me.Text105.Page = Me.Page1
        Me.Text105.Parent = Me.ReportSummary1
        Me.Text129.Page = Me.Page1
        Me.Text129.Parent = Me.ReportSummary1
        Me.Text130.Page = Me.Page1
        Me.Text130.Parent = Me.ReportSummary1
        Me.Text133.Page = Me.Page1
        Me.Text133.Parent = Me.ReportSummary1
        Me.Text135.Page = Me.Page1
        Me.Text135.Parent = Me.ReportSummary1
        Me.Text136.Page = Me.Page1
        Me.Text136.Parent = Me.ReportSummary1
        Me.Text138.Page = Me.Page1
        Me.Text138.Parent = Me.ReportSummary1
        Me.Text139.Page = Me.Page1
        Me.Text139.Parent = Me.ReportSummary1
        Me.Text140.Page = Me.Page1
        Me.Text140.Parent = Me.ReportSummary1
        Me.Text141.Page = Me.Page1
        Me.Text141.Parent = Me.ReportSummary1
        Me.Text143.Page = Me.Page1
        Me.Text143.Parent = Me.ReportSummary1
        Me.Text144.Page = Me.Page1
        Me.Text144.Parent = Me.ReportSummary1
        Me.Text146.Page = Me.Page1
        Me.Text146.Parent = Me.ReportSummary1
        Me.Text147.Page = Me.Page1
        Me.Text147.Parent = Me.ReportSummary1
        Me.Text149.Page = Me.Page1
        Me.Text149.Parent = Me.ReportSummary1
        Me.Text152.Page = Me.Page1
        Me.Text152.Parent = Me.ReportSummary1
        Me.Text154.Page = Me.Page1
        Me.Text154.Parent = Me.ReportSummary1
        Me.Text155.Page = Me.Page1
        Me.Text155.Parent = Me.ReportSummary1
        Me.Text156.Page = Me.Page1
        Me.Text156.Parent = Me.ReportSummary1
        Me.Text173.Page = Me.Page1
        Me.Text173.Parent = Me.ReportSummary1
        Me.Text178.Page = Me.Page1
        Me.Text178.Parent = Me.ReportSummary1
        Me.Text186.Page = Me.Page1
        Me.Text186.Parent = Me.ReportSummary1
        Me.Text132.Page = Me.Page1
        Me.Text132.Parent = Me.ReportSummary1
        Me.Text96.Page = Me.Page1
        Me.Text96.Parent = Me.ReportSummary1
        Me.Text103.Page = Me.Page1
        Me.Text103.Parent = Me.ReportSummary1
        Me.Text128.Page = Me.Page1
        Me.Text128.Parent = Me.ReportSummary1
        Me.Text131.Page = Me.Page1
        Me.Text131.Parent = Me.ReportSummary1
        Me.Text134.Page = Me.Page1
        Me.Text134.Parent = Me.ReportSummary1
        Me.Text137.Page = Me.Page1
        Me.Text137.Parent = Me.ReportSummary1
        Me.Text142.Page = Me.Page1
        Me.Text142.Parent = Me.ReportSummary1
        Me.Text145.Page = Me.Page1
        Me.Text145.Parent = Me.ReportSummary1
        Me.Text148.Page = Me.Page1
        Me.Text148.Parent = Me.ReportSummary1
        Me.Text160.Page = Me.Page1
        Me.Text160.Parent = Me.ReportSummary1
        Me.Text168.Page = Me.Page1
        Me.Text168.Parent = Me.ReportSummary1
        Me.HorizontalLine3.Page = Me.Page1
        Me.HorizontalLine3.Parent = Me.ReportSummary1
        Me.Rectangle1.Page = Me.Page1
        Me.Rectangle1.Parent = Me.Page1
        Me.VerticalLine2.Page = Me.Page1
        Me.VerticalLine2.Parent = Me.Page1
        Me.VerticalLine3.Page = Me.Page1
        Me.VerticalLine3.Parent = Me.Page1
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
        Me.VerticalLine12.Page = Me.Page1
        Me.VerticalLine12.Parent = Me.Page1
        Me.VerticalLine13.Page = Me.Page1
        Me.VerticalLine13.Parent = Me.Page1
        Me.VerticalLine14.Page = Me.Page1
        Me.VerticalLine14.Parent = Me.Page1
        Me.VerticalLine1.Page = Me.Page1
        Me.VerticalLine1.Parent = Me.Page1
        Me.VerticalLine16.Page = Me.Page1
        Me.VerticalLine16.Parent = Me.Page1
        Me.VerticalLine17.Page = Me.Page1
        Me.VerticalLine17.Parent = Me.Page1
        Me.VerticalLine18.Page = Me.Page1
        Me.VerticalLine18.Parent = Me.Page1
        Me.VerticalLine19.Page = Me.Page1
        Me.VerticalLine19.Parent = Me.Page1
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
        Me.VerticalLine25.Page = Me.Page1
        Me.VerticalLine25.Parent = Me.Page1
        Me.VerticalLine26.Page = Me.Page1
        Me.VerticalLine26.Parent = Me.Page1
        Me.VerticalLine27.Page = Me.Page1
        Me.VerticalLine27.Parent = Me.Page1
        Me.VerticalLine28.Page = Me.Page1
        Me.VerticalLine28.Parent = Me.Page1
        Me.VerticalLine29.Page = Me.Page1
        Me.VerticalLine29.Parent = Me.Page1
        Me.VerticalLine30.Page = Me.Page1
        Me.VerticalLine30.Parent = Me.Page1
        AddHandler Me.GroupHeader1.BeginRender, AddressOf Me.GroupHeader1__BeginRender
        AddHandler Me.GroupHeader1.EndRender, AddressOf Me.GroupHeader1__EndRender
        AddHandler Me.Data1.BeginRender, AddressOf Me.Data1__BeginRender
        AddHandler Me.Data1.EndRender, AddressOf Me.Data1__EndRender
        AddHandler Me.Data1.Rendering, AddressOf Me.Data1__Rendering
        AddHandler Me.EndRender, AddressOf Me.Lista_statWordsToEnd__EndRender
        Me.AggregateFunctions = New Object() {Me.Text91_Sum, Me.Text92_Sum, Me.Text93_Sum, Me.Text94_Sum, Me.Text100_Sum, Me.Text101_Sum, Me.Text102_Sum, Me.Text106_Sum, Me.Text107_Sum, Me.Text108_Sum, Me.Text109_Sum, Me.Text111_Sum, Me.Text112_Sum, Me.Text113_Sum, Me.Text114_Sum, Me.Text115_Sum, Me.Text116_Sum, Me.Text117_Sum, Me.Text118_Sum, Me.Text119_Sum, Me.Text120_Sum, Me.Text121_Sum, Me.Text122_Sum, Me.Text123_Sum, Me.Text124_Sum, Me.Text125_Sum, Me.Text126_Sum, Me.Text127_Sum, Me.Text185_Sum, Me.Text110_Sum, Me.Text172_Sum, Me.Text150_Sum, Me.Text157_Sum, Me.Text95_Sum, Me.Text97_Sum, Me.Text98_Sum, Me.Text104_Sum, Me.Text105_Sum, Me.Text129_Sum, Me.Text130_Sum, Me.Text133_Sum, Me.Text135_Sum, Me.Text136_Sum, Me.Text138_Sum, Me.Text139_Sum, Me.Text140_Sum, Me.Text141_Sum, Me.Text143_Sum, Me.Text144_Sum, Me.Text146_Sum, Me.Text147_Sum, Me.Text149_Sum, Me.Text173_Sum, Me.Text186_Sum, Me.Text132_Sum, Me.Text96_Sum, Me.Text103_Sum, Me.Text128_Sum, Me.Text131_Sum, Me.Text134_Sum, Me.Text137_Sum, Me.Text142_Sum, Me.Text145_Sum, Me.Text148_Sum, Me.Text160_Sum, Me.Text168_Sum}
        Me.ReportTitle1.Components.Clear()
        Me.ReportTitle1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text7, Me.Text46, Me.Text47, Me.Text179})
        Me.PageHeader1.Components.Clear()
        Me.PageHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text3, Me.Text4, Me.Text5, Me.Text18, Me.Text22, Me.Text23, Me.Text26, Me.Text28, Me.Text32, Me.Text33, Me.Text34, Me.Text35, Me.Text37, Me.Text38, Me.Text58, Me.Text59, Me.Text60, Me.Text61, Me.Text62, Me.Text20, Me.Text63, Me.Text21, Me.Text64, Me.Text65, Me.Text66, Me.Text29, Me.Text67, Me.Text68, Me.Text69, Me.Text70, Me.Text71, Me.Text72, Me.Text73, Me.Text74, Me.Text75, Me.Text36, Me.Text159, Me.Text166, Me.Text170, Me.Text181, Me.Text184, Me.Text25, Me.Text30, Me.StartPointPrimitive3, Me.StartPointPrimitive4, Me.EndPointPrimitive4, Me.StartPointPrimitive5, Me.EndPointPrimitive5, Me.StartPointPrimitive6, Me.EndPointPrimitive6, Me.StartPointPrimitive7, Me.EndPointPrimitive7, Me.StartPointPrimitive8, Me.EndPointPrimitive8, Me.StartPointPrimitive10, Me.StartPointPrimitive9, Me.EndPointPrimitive9, Me.EndPointPrimitive10, Me.EndPointPrimitive11, Me.StartPointPrimitive12, Me.EndPointPrimitive12, Me.EndPointPrimitive3, Me.StartPointPrimitive13, Me.EndPointPrimitive13, Me.StartPointPrimitive14, Me.EndPointPrimitive14, Me.StartPointPrimitive15, Me.StartPointPrimitive31, Me.StartPointPrimitive1, Me.EndPointPrimitive31, Me.EndPointPrimitive1, Me.EndPointPrimitive15, Me.StartPointPrimitive11})
        Me.GroupHeader1.Components.Clear()
        Me.GroupHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Panel1, Me.Text88, Me.Text90})
        Me.Data1.Components.Clear()
        Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text2, Me.Text9, Me.Text19, Me.Text24, Me.Text27, Me.Text1, Me.Text8, Me.Text10, Me.Text11, Me.Text14, Me.Text15, Me.Text76, Me.Text77, Me.Text78, Me.Text79, Me.Text80, Me.Text81, Me.Text82, Me.Text12, Me.Text13, Me.Text16, Me.Text17, Me.Text31, Me.Text39, Me.Text41, Me.Text42, Me.Text48, Me.Text49, Me.Text50, Me.Text51, Me.Text52, Me.Text53, Me.Text54, Me.Text55, Me.Text56, Me.Text57, Me.Text83, Me.Text84, Me.Text85, Me.Text86, Me.Text87, Me.Text6, Me.Text151, Me.Text158, Me.Text161, Me.Text162, Me.Text163, Me.Text164, Me.Text165, Me.Text169, Me.Text174, Me.Text175, Me.Text176, Me.Text177, Me.Text180, Me.Text183, Me.Text187, Me.Text188, Me.Text189, Me.Text190, Me.Text40, Me.Text171, Me.Text182, Me.HorizontalLine2, Me.StartPointPrimitive2, Me.EndPointPrimitive2, Me.StartPointPrimitive17, Me.EndPointPrimitive17, Me.StartPointPrimitive18, Me.EndPointPrimitive18, Me.StartPointPrimitive19, Me.EndPointPrimitive19, Me.StartPointPrimitive20, Me.EndPointPrimitive20, Me.StartPointPrimitive21, Me.EndPointPrimitive21, Me.StartPointPrimitive22, Me.EndPointPrimitive22, Me.StartPointPrimitive23, Me.EndPointPrimitive23, Me.StartPointPrimitive24, Me.EndPointPrimitive24, Me.StartPointPrimitive25, Me.EndPointPrimitive25, Me.StartPointPrimitive26, Me.EndPointPrimitive26, Me.StartPointPrimitive27, Me.EndPointPrimitive27, Me.StartPointPrimitive28, Me.EndPointPrimitive28, Me.StartPointPrimitive29, Me.EndPointPrimitive29, Me.StartPointPrimitive30, Me.EndPointPrimitive30, Me.HorizontalLine1})
        Me.GroupFooter1.Components.Clear()
        Me.GroupFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text89, Me.Text91, Me.Text92, Me.Text93, Me.Text94, Me.Text99, Me.Text100, Me.Text101, Me.Text102, Me.Text106, Me.Text107, Me.Text108, Me.Text109, Me.Text111, Me.Text112, Me.Text113, Me.Text114, Me.Text115, Me.Text116, Me.Text117, Me.Text118, Me.Text119, Me.Text120, Me.Text121, Me.Text122, Me.Text123, Me.Text124, Me.Text125, Me.Text126, Me.Text127, Me.Text153, Me.Text185, Me.Text110, Me.Text172, Me.Text150, Me.Text157})
        Me.ReportSummary1.Components.Clear()
        Me.ReportSummary1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text43, Me.Text95, Me.Text97, Me.Text98, Me.Text104, Me.Text105, Me.Text129, Me.Text130, Me.Text133, Me.Text135, Me.Text136, Me.Text138, Me.Text139, Me.Text140, Me.Text141, Me.Text143, Me.Text144, Me.Text146, Me.Text147, Me.Text149, Me.Text152, Me.Text154, Me.Text155, Me.Text156, Me.Text173, Me.Text178, Me.Text186, Me.Text132, Me.Text96, Me.Text103, Me.Text128, Me.Text131, Me.Text134, Me.Text137, Me.Text142, Me.Text145, Me.Text148, Me.Text160, Me.Text168, Me.HorizontalLine3})
        Me.Page1.Components.Clear()
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.ReportTitle1, Me.PageFooter1, Me.PageHeader1, Me.Text44, Me.Text45, Me.Text167, Me.GroupHeader1, Me.Data1, Me.GroupFooter1, Me.ReportSummary1, Me.Rectangle1, Me.VerticalLine2, Me.VerticalLine3, Me.VerticalLine4, Me.VerticalLine5, Me.VerticalLine6, Me.VerticalLine7, Me.VerticalLine8, Me.VerticalLine9, Me.VerticalLine10, Me.VerticalLine11, Me.VerticalLine12, Me.VerticalLine13, Me.VerticalLine14, Me.VerticalLine1, Me.VerticalLine16, Me.VerticalLine17, Me.VerticalLine18, Me.VerticalLine19, Me.VerticalLine20, Me.VerticalLine21, Me.VerticalLine22, Me.VerticalLine23, Me.VerticalLine24, Me.VerticalLine25, Me.VerticalLine26, Me.VerticalLine27, Me.VerticalLine28, Me.VerticalLine29, Me.VerticalLine30})
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
        Me.stat.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("NUME", "NUME", "NUME", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("MARCA", "MARCA", "MARCA", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("FUNCTIE", "FUNCTIE", "FUNCTIE", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("SAL_INC", "SAL_INC", "SAL_INC", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ZILE_LUCRATE", "ZILE_LUCRATE", "ZILE_LUCRATE", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ORE_LUCRATE", "ORE_LUCRATE", "ORE_LUCRATE", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("Z_CM_U", "Z_CM_U", "Z_CM_U", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("Z_CM_A", "Z_CM_A", "Z_CM_A", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("Z_CO", "Z_CO", "Z_CO", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUM_REALIZ", "SUM_REALIZ", "SUM_REALIZ", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("S_SPOR_1", "S_SPOR_1", "S_SPOR_1", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("S_SPOR_2", "S_SPOR_2", "S_SPOR_2", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("S_SPOR_3", "S_SPOR_3", "S_SPOR_3", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("S_SPOR_4", "S_SPOR_4", "S_SPOR_4", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ORESUP_75", "ORESUP_75", "ORESUP_75", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("S_ORESUP_75", "S_ORESUP_75", "S_ORESUP_75", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ORESUP_100", "ORESUP_100", "ORESUP_100", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("S_ORESUP_100", "S_ORESUP_100", "S_ORESUP_100", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ORESUP_ALT", "ORESUP_ALT", "ORESUP_ALT", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("S_ORESUP_ALT", "S_ORESUP_ALT", "S_ORESUP_ALT", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("P_VECHIME", "P_VECHIME", "P_VECHIME", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMA_VECHIME", "SUMA_VECHIME", "SUMA_VECHIME", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("S_ADAOS_BR", "S_ADAOS_BR", "S_ADAOS_BR", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("S_CM_U", "S_CM_U", "S_CM_U", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("S_CM_A", "S_CM_A", "S_CM_A", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("BRUT_CO", "BRUT_CO", "BRUT_CO", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PRIMA", "PRIMA", "PRIMA", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMA_ACORD", "SUMA_ACORD", "SUMA_ACORD", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("BRUT", "BRUT", "BRUT", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SOMAJ", "SOMAJ", "SOMAJ", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PENSIE", "PENSIE", "PENSIE", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SANATATE", "SANATATE", "SANATATE", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("VENIT_NET", "VENIT_NET", "VENIT_NET", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("DEDUCERI", "DEDUCERI", "DEDUCERI", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("AJUTOR_DECES", "AJUTOR_DECES", "AJUTOR_DECES", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("VENIT_IMPOZABIL", "VENIT_IMPOZABIL", "VENIT_IMPOZABIL", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("IMPOZIT", "IMPOZIT", "IMPOZIT", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("AVANS", "AVANS", "AVANS", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("DEBIT", "DEBIT", "DEBIT", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ALTE_RETINERI", "ALTE_RETINERI", "ALTE_RETINERI", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("REST_PLATA", "REST_PLATA", "REST_PLATA", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("CARD", "CARD", "CARD", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("IDSUBUNIT", "IDSUBUNIT", "IDSUBUNIT", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DEN_SUBUNIT", "DEN_SUBUNIT", "DEN_SUBUNIT", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CNP", "CNP", "CNP", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ORE_NEMOTIV", "ORE_NEMOTIV", "ORE_NEMOTIV", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("ORE_INVOIRI", "ORE_INVOIRI", "ORE_INVOIRI", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("ALES", "ALES", "ALES", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("ALES1", "ALES1", "ALES1", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("LUNA", "LUNA", "LUNA", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("ORE_CFP", "ORE_CFP", "ORE_CFP", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("ALTE_SUME_IMPOZ", "ALTE_SUME_IMPOZ", "ALTE_SUME_IMPOZ", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("LUNA0", "LUNA0", "LUNA0", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ORE_SUSPEND", "ORE_SUSPEND", "ORE_SUSPEND", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("P_SPOR_1", "P_SPOR_1", "P_SPOR_1", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("P_SPOR_2", "P_SPOR_2", "P_SPOR_2", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("P_SPOR_3", "P_SPOR_3", "P_SPOR_3", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("P_SPOR_4", "P_SPOR_4", "P_SPOR_4", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("CCANG", "CCANG", "CCANG", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("Z_CASAT", "Z_CASAT", "Z_CASAT", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("S_CASAT", "S_CASAT", "S_CASAT", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("Z_DECES", "Z_DECES", "Z_DECES", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("S_DECES", "S_DECES", "S_DECES", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("NORMA_ZI", "NORMA_ZI", "NORMA_ZI", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("INDHRANA", "INDHRANA", "INDHRANA", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ZILE_SOMTEH", "ZILE_SOMTEH", "ZILE_SOMTEH", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUM_SOMTEH", "SUM_SOMTEH", "SUM_SOMTEH", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ZLP75", "ZLP75", "ZLP75", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("S_ZLP75", "S_ZLP75", "S_ZLP75", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ZILE_SOMTEH_S", "ZILE_SOMTEH_S", "ZILE_SOMTEH_S", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUM_SOMTEH_S", "SUM_SOMTEH_S", "SUM_SOMTEH_S", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SNEIMP", "SNEIMP", "SNEIMP", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("INF1", "INF1", "INF1", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("INF2", "INF2", "INF2", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("INF3", "INF3", "INF3", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("INF4", "INF4", "INF4", GetType(String))})
        Me.DataSources.Add(Me.stat)
    End Sub
End Class
