Option Strict Off
Option Explicit On
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components

Partial Public Class Jurnal_vanzari
    Inherits Stimulsoft.Report.StiReport
	
	Public Text103 As Stimulsoft.Report.Components.StiText
	Public Text105 As Stimulsoft.Report.Components.StiText
	Public Text107 As Stimulsoft.Report.Components.StiText
	Public Text100 As Stimulsoft.Report.Components.StiText
	Public Text27 As Stimulsoft.Report.Components.StiText
	Public Text30 As Stimulsoft.Report.Components.StiText
	Public Text43 As Stimulsoft.Report.Components.StiText
	Public Text52 As Stimulsoft.Report.Components.StiText
	Public Text56 As Stimulsoft.Report.Components.StiText
	Public Text58 As Stimulsoft.Report.Components.StiText
	Public Text60 As Stimulsoft.Report.Components.StiText
	Public Text69 As Stimulsoft.Report.Components.StiText
	Public Text71 As Stimulsoft.Report.Components.StiText
	Public Text72 As Stimulsoft.Report.Components.StiText
	Public Text104 As Stimulsoft.Report.Components.StiText
	Public Text106 As Stimulsoft.Report.Components.StiText
	Public wtbl As Jurnal_vanzari.wtblDataSource
	
	Public Sub Text26__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "neexigibile"
	End Sub
	
	Public Sub Text37__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "17"
	End Sub
	
	Public Sub Text39__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "Baza de" & ChrW(13) & ChrW(10) & "impoz."
	End Sub
	
	Public Sub Text40__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "TVA"
	End Sub
	
	Public Sub Text21__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "Liv.intrac." & ChrW(13) & ChrW(10) & "de bn.scutite" & ChrW(13) & ChrW(10) & "cf.art.143 al.2:"
	End Sub
	
	Public Sub Text25__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "21/22"
	End Sub
	
	Public Sub Text34__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "Document INCASARE"
	End Sub
	
	Public Sub Text12__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "Data" & ChrW(13) & ChrW(10) & "incasarii"
	End Sub
	
	Public Sub Text47__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "11"
	End Sub
	
	Public Sub Text23__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "8"
	End Sub
	
	Public Sub Text41__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "Document"
	End Sub
	
	Public Sub Text42__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "Valoare"
	End Sub
	
	Public Sub Text13__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "Descarcat" & ChrW(13) & ChrW(10) & " %TVA"
	End Sub
	
	Public Sub Text55__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "lit.a),d)din C.F."
	End Sub
	
	Public Sub Text88__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "lit.b),c)din C.F."
	End Sub
	
	Public Sub Text78__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "cu drept de deducere"
	End Sub
	
	Public Sub Text81__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "13"
	End Sub
	
	Public Sub Text84__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "Nr" & ChrW(13) & ChrW(10) & "crt."
	End Sub
	
	Public Sub Text85__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "Factura"
	End Sub
	
	Public Sub Text86__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "DENUMIRE CLIENT" & ChrW(13) & ChrW(10)
	End Sub
	
	Public Sub Text87__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "2"
	End Sub
	
	Public Sub Text91__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "1"
	End Sub
	
	Public Sub Text92__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "Data"
	End Sub
	
	Public Sub Text108__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "5"
	End Sub
	
	Public Sub Text111__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "4"
	End Sub
	
	Public Sub Text117__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "Cod Fiscal"
	End Sub
	
	Public Sub Text90__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "3"
	End Sub
	
	Public Sub Text134__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "Operat./"
	End Sub
	
	Public Sub Text135__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = "Sold"
	End Sub
	
	Public Sub Data1__GetFilter(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiFilterEventArgs)
		e.Value = wtbl.ACTIV = 1
	End Sub
	
	Private Sub Text96_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
		If Not (wtbl.TIP = 0 Or wtbl.TI = 0) Then
			CType(sender,IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			CType(sender,IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 6.75F), StiConditionPermissions.All)
			CType(sender,IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
			CType(sender,StiComponent).Enabled = False
		End if
	End Sub

    Public Sub Text96__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
        e.Value = ToString(sender, wtbl.DENUMIRE, True)
    End Sub
	
	Public Sub Text103__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = Text103.TextFormat.Format(CheckExcelValue(sender, wtbl.BEX))
	End Sub
	
	Public Sub Text105__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = Text105.TextFormat.Format(CheckExcelValue(sender, wtbl.TEX))
	End Sub
	
	Private Sub Text107_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
		If (wtbl.TIP = 0) Then
			CType(sender,IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			CType(sender,IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), StiConditionPermissions.All)
			CType(sender,IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
			CType(sender,StiComponent).Enabled = False
		End if
	End Sub
	
	Public Sub Text107__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = Text107.TextFormat.Format(CheckExcelValue(sender, wtbl.DATPI))
	End Sub
	
	Private Sub Text100_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
		If Not (wtbl.TIP = 0 Or wtbl.TI = 0) Then
			CType(sender,IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
			CType(sender,IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), StiConditionPermissions.All)
			CType(sender,IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
			CType(sender,StiComponent).Enabled = False
		Else
			If (wtbl.TIP = 0) Then
				CType(sender,IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
				CType(sender,IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
				StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold), StiConditionPermissions.All)
				CType(sender,IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
				CType(sender,StiComponent).Enabled = True
			End if
		End if
	End Sub
	
	Public Sub Text100__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = Text100.TextFormat.Format(CheckExcelValue(sender, wtbl.SUMA))
	End Sub
	
	Private Sub Text27_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
		If (wtbl.TIP = 1) Then
			CType(sender,IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			CType(sender,IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), StiConditionPermissions.All)
			CType(sender,IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
			CType(sender,StiComponent).Enabled = False
		End if
	End Sub
	
	Public Sub Text27__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = Text27.TextFormat.Format(CheckExcelValue(sender, wtbl.LIV_TARA_B))
	End Sub
	
	Private Sub Text30_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
		If (wtbl.TIP = 1) Then
			CType(sender,IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			CType(sender,IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), StiConditionPermissions.All)
			CType(sender,IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
			CType(sender,StiComponent).Enabled = False
		End if
	End Sub
	
	Public Sub Text30__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = Text30.TextFormat.Format(CheckExcelValue(sender, wtbl.LIV_TARA_T))
	End Sub
	
	Private Sub Text43_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
		If (wtbl.TIP = 1) Then
			CType(sender,IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			CType(sender,IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), StiConditionPermissions.All)
			CType(sender,IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
			CType(sender,StiComponent).Enabled = False
		End if
	End Sub
	
	Public Sub Text43__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = Text43.TextFormat.Format(CheckExcelValue(sender, wtbl.LIV_NEIMP))
	End Sub
	
	Private Sub Text53_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
		If (wtbl.TIP = 0) Then
			CType(sender,IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			CType(sender,IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold), StiConditionPermissions.All)
			CType(sender,IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
			CType(sender,StiComponent).Enabled = False
		End if
	End Sub
	
	Public Sub Text53__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = ToString(sender, Stimulsoft.Report.Dictionary.StiFunctionsStrings.Trim(CStr(wtbl.PROCTVAPI)), True) & "%"
	End Sub
	
	Private Sub Text52_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
		If (wtbl.TIP = 1) Then
			CType(sender,IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			CType(sender,IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), StiConditionPermissions.All)
			CType(sender,IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
			CType(sender,StiComponent).Enabled = False
		End if
	End Sub
	
	Public Sub Text52__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = Text52.TextFormat.Format(CheckExcelValue(sender, wtbl.TXINV1_B))
	End Sub
	
	Private Sub Shape2_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
		If (wtbl.TIP = 0 Or wtbl.TI = 0) Then
			CType(sender,IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			CType(sender,StiComponent).Enabled = False
		End if
	End Sub
	
	Private Sub Shape3_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
		If (wtbl.TAXARE_INV <> 99) Then
			CType(sender,IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			CType(sender,StiComponent).Enabled = False
		End if
	End Sub
	
	Private Sub Shape1_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
		If (wtbl.TIP = 1 Or wtbl.TI = 0) Then
			CType(sender,IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			CType(sender,StiComponent).Enabled = False
		End if
	End Sub
	
	Private Sub Text56_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
		If (wtbl.TIP = 1) Then
			CType(sender,IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			CType(sender,IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), StiConditionPermissions.All)
			CType(sender,IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
			CType(sender,StiComponent).Enabled = False
		End if
	End Sub
	
	Public Sub Text56__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = Text56.TextFormat.Format(CheckExcelValue(sender, wtbl.LIV_SCUT_FD))
	End Sub
	
	Private Sub Text58_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
		If (wtbl.TIP = 1) Then
			CType(sender,IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			CType(sender,IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), StiConditionPermissions.All)
			CType(sender,IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
			CType(sender,StiComponent).Enabled = False
		End if
	End Sub
	
	Public Sub Text58__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = Text58.TextFormat.Format(CheckExcelValue(sender, wtbl.LIV_SCUT_DD))
	End Sub
	
	Private Sub Text60_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
		If (wtbl.TIP = 1) Then
			CType(sender,IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			CType(sender,IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), StiConditionPermissions.All)
			CType(sender,IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
			CType(sender,StiComponent).Enabled = False
		End if
	End Sub
	
	Public Sub Text60__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = Text60.TextFormat.Format(CheckExcelValue(sender, wtbl.LIV_REGSPEC_TVA))
	End Sub
	
	Private Sub Text69_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
		If (wtbl.TIP = 1) Then
			CType(sender,IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			CType(sender,IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), StiConditionPermissions.All)
			CType(sender,IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
			CType(sender,StiComponent).Enabled = False
		End if
	End Sub
	
	Public Sub Text69__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = Text69.TextFormat.Format(CheckExcelValue(sender, wtbl.PREST_INTRAC_SFDD))
	End Sub
	
	Private Sub Text71_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
		If (wtbl.TIP = 1) Then
			CType(sender,IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			CType(sender,IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), StiConditionPermissions.All)
			CType(sender,IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
			CType(sender,StiComponent).Enabled = False
		End if
	End Sub
	
	Public Sub Text71__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = Text71.TextFormat.Format(CheckExcelValue(sender, wtbl.LV_INTR_145AD))
	End Sub
	
	Private Sub Text72_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
		If (wtbl.TIP = 1) Then
			CType(sender,IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			CType(sender,IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), StiConditionPermissions.All)
			CType(sender,IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
			CType(sender,StiComponent).Enabled = False
		End if
	End Sub
	
	Public Sub Text72__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = Text72.TextFormat.Format(CheckExcelValue(sender, wtbl.LV_INTR_145BC))
	End Sub
	
	Private Sub Text97_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
		If Not (wtbl.TIP = 0 Or wtbl.TI = 0) Then
			CType(sender,IStiTextBrush).TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
			CType(sender,IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			StiConditionHelper.ApplyFont(sender, New System.Drawing.Font("Arial", 8.0!), StiConditionPermissions.All)
			CType(sender,IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
			CType(sender,StiComponent).Enabled = False
		End if
	End Sub
	
	Public Sub Text97__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = ToString(sender, wtbl.CIF, True)
	End Sub
	
	Private Sub pnlLaTotNE_Conditions(ByVal sender As Object, ByVal e As System.EventArgs)
		If wtbl.LATOTNEEX = 1 Then
			CType(sender,IStiBrush).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.LightGray)
			CType(sender,IStiBorder).Border.Side = Stimulsoft.Base.Drawing.StiBorderSides.None
			CType(sender,StiComponent).Enabled = True
		End If
	End Sub
	
	Public Sub Text104__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = Text104.TextFormat.Format(CheckExcelValue(sender, wtbl.BNEEX))
	End Sub
	
	Public Sub Text106__GetValue(ByVal sender As Object, ByVal e As Stimulsoft.Report.Events.StiGetValueEventArgs)
		e.Value = Text106.TextFormat.Format(CheckExcelValue(sender, wtbl.TNEEX))
	End Sub
	
End Class
