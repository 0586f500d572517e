Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports System.Drawing.Printing

Partial Public Class Listapontaj
    Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent3()
        CType(Me.EndPointPrimitive43, Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "a6fffa24f98148d1a867d7098061f18d"
        CType(Me.EndPointPrimitive43, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.EndPointPrimitive43, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'StartPointPrimitive44
        '
        Me.StartPointPrimitive44 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive44.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(11.05, 0.2, 0, 0)
        CType(Me.StartPointPrimitive44, Stimulsoft.Report.Components.StiComponent).Name = "StartPointPrimitive44"
        CType(Me.StartPointPrimitive44, Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "4228537942d84169a3f78ef2b5f1b722"
        CType(Me.StartPointPrimitive44, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.StartPointPrimitive44, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'EndPointPrimitive44
        '
        Me.EndPointPrimitive44 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive44.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(11.05, 0.42, 0, 0)
        CType(Me.EndPointPrimitive44, Stimulsoft.Report.Components.StiComponent).Name = "EndPointPrimitive44"
        CType(Me.EndPointPrimitive44, Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "4228537942d84169a3f78ef2b5f1b722"
        CType(Me.EndPointPrimitive44, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.EndPointPrimitive44, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'StartPointPrimitive49
        '
        Me.StartPointPrimitive49 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive49.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(11.29, 0.02, 0, 0)
        CType(Me.StartPointPrimitive49, Stimulsoft.Report.Components.StiComponent).Name = "StartPointPrimitive49"
        CType(Me.StartPointPrimitive49, Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "2998f4ae778646c49474f8a3b4eccd2f"
        CType(Me.StartPointPrimitive49, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.StartPointPrimitive49, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'EndPointPrimitive49
        '
        Me.EndPointPrimitive49 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive49.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(11.29, 0.42, 0, 0)
        CType(Me.EndPointPrimitive49, Stimulsoft.Report.Components.StiComponent).Name = "EndPointPrimitive49"
        CType(Me.EndPointPrimitive49, Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "2998f4ae778646c49474f8a3b4eccd2f"
        CType(Me.EndPointPrimitive49, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.EndPointPrimitive49, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'StartPointPrimitive50
        '
        Me.StartPointPrimitive50 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive50.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.64, 0.2, 0, 0)
        CType(Me.StartPointPrimitive50, Stimulsoft.Report.Components.StiComponent).Name = "StartPointPrimitive50"
        CType(Me.StartPointPrimitive50, Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "9eca84b68e57422e888070494b31e133"
        CType(Me.StartPointPrimitive50, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.StartPointPrimitive50, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'EndPointPrimitive50
        '
        Me.EndPointPrimitive50 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive50.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.64, 0.42, 0, 0)
        CType(Me.EndPointPrimitive50, Stimulsoft.Report.Components.StiComponent).Name = "EndPointPrimitive50"
        CType(Me.EndPointPrimitive50, Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "9eca84b68e57422e888070494b31e133"
        CType(Me.EndPointPrimitive50, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.EndPointPrimitive50, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'HorizontalLinePrimitive12
        '
        Me.HorizontalLinePrimitive12 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.75, 0.42, 9.81, 0.01)
        Me.HorizontalLinePrimitive12.Color = System.Drawing.Color.Black
        CType(Me.HorizontalLinePrimitive12, Stimulsoft.Report.Components.StiComponent).Guid = "bff9a07c24c24ced90fc47ab23918f75"
        CType(Me.HorizontalLinePrimitive12, Stimulsoft.Report.Components.StiComponent).Name = "HorizontalLinePrimitive12"
        Me.HorizontalLinePrimitive12.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        CType(Me.HorizontalLinePrimitive12, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.HorizontalLinePrimitive12.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'EndPointPrimitive1
        '
        Me.EndPointPrimitive1 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(11.57, 0.79, 0, 0)
        CType(Me.EndPointPrimitive1, Stimulsoft.Report.Components.StiComponent).Name = "EndPointPrimitive1"
        CType(Me.EndPointPrimitive1, Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "6550361ca6ea421a9fcd85417bd59bfa"
        CType(Me.EndPointPrimitive1, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.EndPointPrimitive1, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'EndPointPrimitive4
        '
        Me.EndPointPrimitive4 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.75, 0.79, 0, 0)
        CType(Me.EndPointPrimitive4, Stimulsoft.Report.Components.StiComponent).Name = "EndPointPrimitive4"
        CType(Me.EndPointPrimitive4, Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "41679477599b4903b65bb60d68a12147"
        CType(Me.EndPointPrimitive4, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.EndPointPrimitive4, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'StartPointPrimitive6
        '
        Me.StartPointPrimitive6 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.57, 0.11, 0, 0)
        CType(Me.StartPointPrimitive6, Stimulsoft.Report.Components.StiComponent).Name = "StartPointPrimitive6"
        CType(Me.StartPointPrimitive6, Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "9a462a6195104c8f956d5540b697f7f4"
        CType(Me.StartPointPrimitive6, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.StartPointPrimitive6, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'EndPointPrimitive6
        '
        Me.EndPointPrimitive6 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.57, 0.79, 0, 0)
        CType(Me.EndPointPrimitive6, Stimulsoft.Report.Components.StiComponent).Name = "EndPointPrimitive6"
        CType(Me.EndPointPrimitive6, Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "9a462a6195104c8f956d5540b697f7f4"
        CType(Me.EndPointPrimitive6, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.EndPointPrimitive6, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'StartPointPrimitive7
        '
        Me.StartPointPrimitive7 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.98, 0.11, 0, 0)
        CType(Me.StartPointPrimitive7, Stimulsoft.Report.Components.StiComponent).Name = "StartPointPrimitive7"
        CType(Me.StartPointPrimitive7, Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "0d29d58b501d4b66b52ff4570989495d"
        CType(Me.StartPointPrimitive7, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.StartPointPrimitive7, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'EndPointPrimitive7
        '
        Me.EndPointPrimitive7 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.98, 0.79, 0, 0)
        CType(Me.EndPointPrimitive7, Stimulsoft.Report.Components.StiComponent).Name = "EndPointPrimitive7"
        CType(Me.EndPointPrimitive7, Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "0d29d58b501d4b66b52ff4570989495d"
        CType(Me.EndPointPrimitive7, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.EndPointPrimitive7, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'StartPointPrimitive8
        '
        Me.StartPointPrimitive8 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.39, 0.1, 0, 0)
        CType(Me.StartPointPrimitive8, Stimulsoft.Report.Components.StiComponent).Name = "StartPointPrimitive8"
        CType(Me.StartPointPrimitive8, Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "6a309d293efd42da85ce1a0ccfe210f9"
        CType(Me.StartPointPrimitive8, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.StartPointPrimitive8, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'EndPointPrimitive8
        '
        Me.EndPointPrimitive8 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.39, 0.79, 0, 0)
        CType(Me.EndPointPrimitive8, Stimulsoft.Report.Components.StiComponent).Name = "EndPointPrimitive8"
        CType(Me.EndPointPrimitive8, Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "6a309d293efd42da85ce1a0ccfe210f9"
        CType(Me.EndPointPrimitive8, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.EndPointPrimitive8, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'StartPointPrimitive9
        '
        Me.StartPointPrimitive9 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.8, 0.1, 0, 0)
        CType(Me.StartPointPrimitive9, Stimulsoft.Report.Components.StiComponent).Name = "StartPointPrimitive9"
        CType(Me.StartPointPrimitive9, Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "fff3e9ee05b54bfe954b3d55c0643e26"
        CType(Me.StartPointPrimitive9, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.StartPointPrimitive9, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'EndPointPrimitive9
        '
        Me.EndPointPrimitive9 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.8, 0.78, 0, 0)
        CType(Me.EndPointPrimitive9, Stimulsoft.Report.Components.StiComponent).Name = "EndPointPrimitive9"
        CType(Me.EndPointPrimitive9, Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "fff3e9ee05b54bfe954b3d55c0643e26"
        CType(Me.EndPointPrimitive9, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.EndPointPrimitive9, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'StartPointPrimitive10
        '
        Me.StartPointPrimitive10 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.21, 0.1, 0, 0)
        CType(Me.StartPointPrimitive10, Stimulsoft.Report.Components.StiComponent).Name = "StartPointPrimitive10"
        CType(Me.StartPointPrimitive10, Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "a804c01da68b42ca8d02e0a08a312937"
        CType(Me.StartPointPrimitive10, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.StartPointPrimitive10, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'EndPointPrimitive10
        '
        Me.EndPointPrimitive10 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.21, 0.78, 0, 0)
        CType(Me.EndPointPrimitive10, Stimulsoft.Report.Components.StiComponent).Name = "EndPointPrimitive10"
        CType(Me.EndPointPrimitive10, Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "a804c01da68b42ca8d02e0a08a312937"
        CType(Me.EndPointPrimitive10, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.EndPointPrimitive10, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'StartPointPrimitive12
        '
        Me.StartPointPrimitive12 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 0.11, 0, 0)
        CType(Me.StartPointPrimitive12, Stimulsoft.Report.Components.StiComponent).Name = "StartPointPrimitive12"
        CType(Me.StartPointPrimitive12, Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "1dd2e4668ed24178a1f26b9071949682"
        CType(Me.StartPointPrimitive12, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.StartPointPrimitive12, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'EndPointPrimitive12
        '
        Me.EndPointPrimitive12 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 0.79, 0, 0)
        CType(Me.EndPointPrimitive12, Stimulsoft.Report.Components.StiComponent).Name = "EndPointPrimitive12"
        CType(Me.EndPointPrimitive12, Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "1dd2e4668ed24178a1f26b9071949682"
        CType(Me.EndPointPrimitive12, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.EndPointPrimitive12, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'StartPointPrimitive13
        '
        Me.StartPointPrimitive13 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.03, 0.1, 0, 0)
        CType(Me.StartPointPrimitive13, Stimulsoft.Report.Components.StiComponent).Name = "StartPointPrimitive13"
        CType(Me.StartPointPrimitive13, Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "7581a33c16c54807ba623ae28a1740a2"
        CType(Me.StartPointPrimitive13, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.StartPointPrimitive13, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'EndPointPrimitive13
        '
        Me.EndPointPrimitive13 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.03, 0.78, 0, 0)
        CType(Me.EndPointPrimitive13, Stimulsoft.Report.Components.StiComponent).Name = "EndPointPrimitive13"
        CType(Me.EndPointPrimitive13, Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "7581a33c16c54807ba623ae28a1740a2"
        CType(Me.EndPointPrimitive13, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.EndPointPrimitive13, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'StartPointPrimitive15
        '
        Me.StartPointPrimitive15 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.44, 0.11, 0, 0)
        CType(Me.StartPointPrimitive15, Stimulsoft.Report.Components.StiComponent).Name = "StartPointPrimitive15"
        CType(Me.StartPointPrimitive15, Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "609cea248e804397b33fed979ffcc9e0"
        CType(Me.StartPointPrimitive15, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.StartPointPrimitive15, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'EndPointPrimitive15
        '
        Me.EndPointPrimitive15 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.44, 0.79, 0, 0)
        CType(Me.EndPointPrimitive15, Stimulsoft.Report.Components.StiComponent).Name = "EndPointPrimitive15"
        CType(Me.EndPointPrimitive15, Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "609cea248e804397b33fed979ffcc9e0"
        CType(Me.EndPointPrimitive15, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.EndPointPrimitive15, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'StartPointPrimitive16
        '
        Me.StartPointPrimitive16 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.85, 0.11, 0, 0)
        CType(Me.StartPointPrimitive16, Stimulsoft.Report.Components.StiComponent).Name = "StartPointPrimitive16"
        CType(Me.StartPointPrimitive16, Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "853b4e9adad649c1bdb4a2c027bcf13c"
        CType(Me.StartPointPrimitive16, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.StartPointPrimitive16, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'EndPointPrimitive16
        '
        Me.EndPointPrimitive16 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.85, 0.8, 0, 0)
        CType(Me.EndPointPrimitive16, Stimulsoft.Report.Components.StiComponent).Name = "EndPointPrimitive16"
        CType(Me.EndPointPrimitive16, Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "853b4e9adad649c1bdb4a2c027bcf13c"
        CType(Me.EndPointPrimitive16, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.EndPointPrimitive16, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'StartPointPrimitive17
        '
        Me.StartPointPrimitive17 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.26, 0.11, 0, 0)
        CType(Me.StartPointPrimitive17, Stimulsoft.Report.Components.StiComponent).Name = "StartPointPrimitive17"
        CType(Me.StartPointPrimitive17, Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "a86fb9774ddb4de9bb2c4900f7984010"
        CType(Me.StartPointPrimitive17, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.StartPointPrimitive17, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'EndPointPrimitive17
        '
        Me.EndPointPrimitive17 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.26, 0.79, 0, 0)
        CType(Me.EndPointPrimitive17, Stimulsoft.Report.Components.StiComponent).Name = "EndPointPrimitive17"
        CType(Me.EndPointPrimitive17, Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "a86fb9774ddb4de9bb2c4900f7984010"
        CType(Me.EndPointPrimitive17, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.EndPointPrimitive17, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'StartPointPrimitive18
        '
        Me.StartPointPrimitive18 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.67, 0.1, 0, 0)
        CType(Me.StartPointPrimitive18, Stimulsoft.Report.Components.StiComponent).Name = "StartPointPrimitive18"
        CType(Me.StartPointPrimitive18, Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "742de2887b42427296f18e7d66cd3aca"
        CType(Me.StartPointPrimitive18, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.StartPointPrimitive18, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'EndPointPrimitive18
        '
        Me.EndPointPrimitive18 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.67, 0.78, 0, 0)
        CType(Me.EndPointPrimitive18, Stimulsoft.Report.Components.StiComponent).Name = "EndPointPrimitive18"
        CType(Me.EndPointPrimitive18, Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "742de2887b42427296f18e7d66cd3aca"
        CType(Me.EndPointPrimitive18, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.EndPointPrimitive18, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'StartPointPrimitive11
        '
        Me.StartPointPrimitive11 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.08, 0.1, 0, 0)
        CType(Me.StartPointPrimitive11, Stimulsoft.Report.Components.StiComponent).Name = "StartPointPrimitive11"
        CType(Me.StartPointPrimitive11, Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "0beda504d46d4434a1477ca2697bab00"
        CType(Me.StartPointPrimitive11, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.StartPointPrimitive11, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'EndPointPrimitive11
        '
        Me.EndPointPrimitive11 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.08, 0.78, 0, 0)
        CType(Me.EndPointPrimitive11, Stimulsoft.Report.Components.StiComponent).Name = "EndPointPrimitive11"
        CType(Me.EndPointPrimitive11, Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "0beda504d46d4434a1477ca2697bab00"
        CType(Me.EndPointPrimitive11, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.EndPointPrimitive11, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'StartPointPrimitive14
        '
        Me.StartPointPrimitive14 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.47, 0.11, 0, 0)
        CType(Me.StartPointPrimitive14, Stimulsoft.Report.Components.StiComponent).Name = "StartPointPrimitive14"
        CType(Me.StartPointPrimitive14, Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "44a9086a6dd849bb8e2609a80b405a0d"
        CType(Me.StartPointPrimitive14, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.StartPointPrimitive14, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'EndPointPrimitive14
        '
        Me.EndPointPrimitive14 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.47, 0.79, 0, 0)
        CType(Me.EndPointPrimitive14, Stimulsoft.Report.Components.StiComponent).Name = "EndPointPrimitive14"
        CType(Me.EndPointPrimitive14, Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "44a9086a6dd849bb8e2609a80b405a0d"
        CType(Me.EndPointPrimitive14, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.EndPointPrimitive14, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'StartPointPrimitive32
        '
        Me.StartPointPrimitive32 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive32.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.1, 0.02, 0, 0)
        CType(Me.StartPointPrimitive32, Stimulsoft.Report.Components.StiComponent).Name = "StartPointPrimitive32"
        CType(Me.StartPointPrimitive32, Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "b1c46ca0b93b47eba5d2f372c7e21be3"
        CType(Me.StartPointPrimitive32, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.StartPointPrimitive32, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'EndPointPrimitive32
        '
        Me.EndPointPrimitive32 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive32.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.1, 0.79, 0, 0)
        CType(Me.EndPointPrimitive32, Stimulsoft.Report.Components.StiComponent).Name = "EndPointPrimitive32"
        CType(Me.EndPointPrimitive32, Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "b1c46ca0b93b47eba5d2f372c7e21be3"
        CType(Me.EndPointPrimitive32, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.EndPointPrimitive32, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'HorizontalLinePrimitive10
        '
        Me.HorizontalLinePrimitive10 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.75, 0.29, 6.35, 0.01)
        Me.HorizontalLinePrimitive10.Color = System.Drawing.Color.Black
        CType(Me.HorizontalLinePrimitive10, Stimulsoft.Report.Components.StiComponent).Guid = "543cd81d7f254d4eb470bf9563a20d41"
        CType(Me.HorizontalLinePrimitive10, Stimulsoft.Report.Components.StiComponent).Name = "HorizontalLinePrimitive10"
        Me.HorizontalLinePrimitive10.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLinePrimitive10.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        CType(Me.HorizontalLinePrimitive10, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.HorizontalLinePrimitive10.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLinePrimitive13
        '
        Me.HorizontalLinePrimitive13 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.75, 0.63, 6.05, 0.01)
        Me.HorizontalLinePrimitive13.Color = System.Drawing.Color.Black
        CType(Me.HorizontalLinePrimitive13, Stimulsoft.Report.Components.StiComponent).Guid = "032dff314b2b4dcd9ed27254144394b2"
        CType(Me.HorizontalLinePrimitive13, Stimulsoft.Report.Components.StiComponent).Name = "HorizontalLinePrimitive13"
        Me.HorizontalLinePrimitive13.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLinePrimitive13.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        CType(Me.HorizontalLinePrimitive13, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.HorizontalLinePrimitive13.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        CType(Me.PageHeader1, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.PageHeader1, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'GroupHeader3
        '
        Me.GroupHeader3 = New Stimulsoft.Report.Components.StiGroupHeaderBand
        Me.GroupHeader3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 2.79, 11.59, 0.3)
        AddHandler Me.GroupHeader3.GetValue, New Stimulsoft.Report.Events.StiValueEventHandler(AddressOf Me.GroupHeader3__GetValue)
        CType(Me.GroupHeader3, Stimulsoft.Report.Components.StiComponent).Name = "GroupHeader3"
        CType(Me.GroupHeader3, Stimulsoft.Report.Components.StiContainer).Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        CType(Me.GroupHeader3, Stimulsoft.Report.Components.StiContainer).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text133
        '
        Me.Text133 = New Stimulsoft.Report.Components.StiText
        Me.Text133.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.34, 0.05, 0.96, 0.2)
        CType(Me.Text133, Stimulsoft.Report.Components.StiComponent).Guid = "814f75e3c7c64068b058afb5c301c80c"
        CType(Me.Text133, Stimulsoft.Report.Components.StiComponent).Name = "Text133"
        AddHandler CType(Me.Text133, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text133__GetValue)
        Me.Text133.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text133.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text133.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
        Me.Text133.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        CType(Me.Text133, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text133.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text133.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text133.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text6
        '
        Me.Text6 = New Stimulsoft.Report.Components.StiText
        Me.Text6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.32, 0.06, 4.12, 0.2)
        CType(Me.Text6, Stimulsoft.Report.Components.StiComponent).Guid = "202b737fb1e948848f03cc232dc31ee2"
        CType(Me.Text6, Stimulsoft.Report.Components.StiComponent).Name = "Text6"
        AddHandler CType(Me.Text6, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text6__GetValue)
        Me.Text6.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text6.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text6.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
        Me.Text6.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        CType(Me.Text6, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text6.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text6.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text6.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        CType(Me.GroupHeader3, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.GroupHeader3, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'GroupHeaderBand1
        '
        Me.GroupHeaderBand1 = New Stimulsoft.Report.Components.StiGroupHeaderBand
        Me.GroupHeaderBand1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 3.39, 11.59, 0.26)
        AddHandler Me.GroupHeaderBand1.GetValue, New Stimulsoft.Report.Events.StiValueEventHandler(AddressOf Me.GroupHeaderBand1__GetValue)
        CType(Me.GroupHeaderBand1, Stimulsoft.Report.Components.StiComponent).Name = "GroupHeaderBand1"
        CType(Me.GroupHeaderBand1, Stimulsoft.Report.Components.StiContainer).Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        CType(Me.GroupHeaderBand1, Stimulsoft.Report.Components.StiContainer).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text22
        '
        Me.Text22 = New Stimulsoft.Report.Components.StiText
        Me.Text22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.24, 0.03, 0.95, 0.2)
        CType(Me.Text22, Stimulsoft.Report.Components.StiComponent).Guid = "8fc0a2bc1f10458994a6cfdd4bc6a0cb"
        CType(Me.Text22, Stimulsoft.Report.Components.StiComponent).Name = "Text22"
        AddHandler CType(Me.Text22, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text22__GetValue)
        Me.Text22.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text22.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text22.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
        Me.Text22.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        CType(Me.Text22, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text22.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text22.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text22.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text21
        '
        Me.Text21 = New Stimulsoft.Report.Components.StiText
        Me.Text21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.35, 0.03, 0.9, 0.2)
        CType(Me.Text21, Stimulsoft.Report.Components.StiComponent).Guid = "6d71efdadf73403a93b6e41191a68935"
        CType(Me.Text21, Stimulsoft.Report.Components.StiComponent).Name = "Text21"
        AddHandler CType(Me.Text21, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text21__GetValue)
        Me.Text21.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text21.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text21.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
        Me.Text21.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        CType(Me.Text21, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text21.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text21.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text21.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        CType(Me.GroupHeaderBand1, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.GroupHeaderBand1, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        '
        'Data1
        '
        Me.Data1 = New Stimulsoft.Report.Components.StiDataBand
        Me.Data1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 3.95, 11.59, 0.92)
        Me.Data1.DataSourceName = "vnz"
        CType(Me.Data1, Stimulsoft.Report.Components.StiComponent).Name = "Data1"
        Me.Data1.Sort = New String() {"ASC", "NUME"}
        CType(Me.Data1, Stimulsoft.Report.Components.StiContainer).Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        CType(Me.Data1, Stimulsoft.Report.Components.StiContainer).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Data1.BusinessObjectGuid = Nothing
        '
        'Text170
        '
        Me.Text170 = New Stimulsoft.Report.Components.StiText
        Me.Text170.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.43, 0.43, 0.36, 0.48)
        AddHandler CType(Me.Text170, Stimulsoft.Report.Components.StiComponent).BeforePrint, New System.EventHandler(AddressOf Me.Text170_Conditions)
        CType(Me.Text170, Stimulsoft.Report.Components.StiComponent).Guid = "d8f3d03610bd433ab8bbe5a5171eb2c2"
        CType(Me.Text170, Stimulsoft.Report.Components.StiComponent).Name = "Text170"
        AddHandler CType(Me.Text170, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text170__GetValue)
        Me.Text170.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text170.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Bottom
        Me.Text170.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text170.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text170.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.Text170, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text170.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text170.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
        Me.Text170.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text169
        '
        Me.Text169 = New Stimulsoft.Report.Components.StiText
        Me.Text169.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.08, 0.41, 0.36, 0.51)
        AddHandler CType(Me.Text169, Stimulsoft.Report.Components.StiComponent).BeforePrint, New System.EventHandler(AddressOf Me.Text169_Conditions)
        CType(Me.Text169, Stimulsoft.Report.Components.StiComponent).Guid = "80f8dffb8dde4b479e1a69c5aede302f"
        CType(Me.Text169, Stimulsoft.Report.Components.StiComponent).Name = "Text169"
        AddHandler CType(Me.Text169, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text169__GetValue)
        Me.Text169.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text169.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Bottom
        Me.Text169.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text169.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text169.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.Text169, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text169.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text169.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
        Me.Text169.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text166
        '
        Me.Text166 = New Stimulsoft.Report.Components.StiText
        Me.Text166.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.69, 0.42, 0.38, 0.48)
        AddHandler CType(Me.Text166, Stimulsoft.Report.Components.StiComponent).BeforePrint, New System.EventHandler(AddressOf Me.Text166_Conditions)
        CType(Me.Text166, Stimulsoft.Report.Components.StiComponent).Guid = "9f1dca49f35e45078bf7c3ba4d87a080"
        CType(Me.Text166, Stimulsoft.Report.Components.StiComponent).Name = "Text166"
        AddHandler CType(Me.Text166, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text166__GetValue)
        Me.Text166.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text166.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Bottom
        Me.Text166.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text166.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text166.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.Text166, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text166.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text166.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
        Me.Text166.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text158
        '
        Me.Text158 = New Stimulsoft.Report.Components.StiText
        Me.Text158.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.28, 0.42, 0.38, 0.48)
        AddHandler CType(Me.Text158, Stimulsoft.Report.Components.StiComponent).BeforePrint, New System.EventHandler(AddressOf Me.Text158_Conditions)
        CType(Me.Text158, Stimulsoft.Report.Components.StiComponent).Guid = "44e0837c353844e09dc15dc6510b97ff"
        CType(Me.Text158, Stimulsoft.Report.Components.StiComponent).Name = "Text158"
        AddHandler CType(Me.Text158, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text158__GetValue)
        Me.Text158.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text158.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Bottom
        Me.Text158.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text158.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text158.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.Text158, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text158.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text158.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
        Me.Text158.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text157
        '
        Me.Text157 = New Stimulsoft.Report.Components.StiText
        Me.Text157.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.87, 0.43, 0.38, 0.47)
        AddHandler CType(Me.Text157, Stimulsoft.Report.Components.StiComponent).BeforePrint, New System.EventHandler(AddressOf Me.Text157_Conditions)
        CType(Me.Text157, Stimulsoft.Report.Components.StiComponent).Guid = "35f6b3dda542408a9d0c58d15efe3318"
        CType(Me.Text157, Stimulsoft.Report.Components.StiComponent).Name = "Text157"
        AddHandler CType(Me.Text157, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text157__GetValue)
        Me.Text157.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text157.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Bottom
        Me.Text157.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text157.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text157.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.Text157, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text157.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text157.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
        Me.Text157.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text154
        '
        Me.Text154 = New Stimulsoft.Report.Components.StiText
        Me.Text154.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.46, 0.42, 0.38, 0.48)
        AddHandler CType(Me.Text154, Stimulsoft.Report.Components.StiComponent).BeforePrint, New System.EventHandler(AddressOf Me.Text154_Conditions)
        CType(Me.Text154, Stimulsoft.Report.Components.StiComponent).Guid = "3f59ba5fe81f4be693964fdbde37bc82"
        CType(Me.Text154, Stimulsoft.Report.Components.StiComponent).Name = "Text154"
        AddHandler CType(Me.Text154, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text154__GetValue)
        Me.Text154.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text154.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Bottom
        Me.Text154.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text154.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text154.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.Text154, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text154.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text154.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
        Me.Text154.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text153
        '
        Me.Text153 = New Stimulsoft.Report.Components.StiText
        Me.Text153.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.05, 0.44, 0.38, 0.47)
        AddHandler CType(Me.Text153, Stimulsoft.Report.Components.StiComponent).BeforePrint, New System.EventHandler(AddressOf Me.Text153_Conditions)
        CType(Me.Text153, Stimulsoft.Report.Components.StiComponent).Guid = "0441adbbe72444309af49d02cdad65d9"
        CType(Me.Text153, Stimulsoft.Report.Components.StiComponent).Name = "Text153"
        AddHandler CType(Me.Text153, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text153__GetValue)
        Me.Text153.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text153.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Bottom
        Me.Text153.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text153.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text153.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.Text153, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text153.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text153.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
        Me.Text153.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text150
        '
        Me.Text150 = New Stimulsoft.Report.Components.StiText
        Me.Text150.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.62, 0.42, 0.4, 0.5)
        AddHandler CType(Me.Text150, Stimulsoft.Report.Components.StiComponent).BeforePrint, New System.EventHandler(AddressOf Me.Text150_Conditions)
        CType(Me.Text150, Stimulsoft.Report.Components.StiComponent).Guid = "dc72815d45784225bee32aaf9ab10683"
        CType(Me.Text150, Stimulsoft.Report.Components.StiComponent).Name = "Text150"
        AddHandler CType(Me.Text150, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text150__GetValue)
        Me.Text150.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text150.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Bottom
        Me.Text150.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text150.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text150.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.Text150, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text150.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text150.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
        Me.Text150.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text149
        '
        Me.Text149 = New Stimulsoft.Report.Components.StiText
        Me.Text149.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.23, 0.43, 0.38, 0.49)
        AddHandler CType(Me.Text149, Stimulsoft.Report.Components.StiComponent).BeforePrint, New System.EventHandler(AddressOf Me.Text149_Conditions)
        CType(Me.Text149, Stimulsoft.Report.Components.StiComponent).Guid = "4988c373ff4741879bee2b275baed028"
        CType(Me.Text149, Stimulsoft.Report.Components.StiComponent).Name = "Text149"
        AddHandler CType(Me.Text149, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text149__GetValue)
        Me.Text149.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text149.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Bottom
        Me.Text149.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text149.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text149.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.Text149, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text149.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text149.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
        Me.Text149.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text146
        '
        Me.Text146 = New Stimulsoft.Report.Components.StiText
        Me.Text146.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.8, 0.43, 0.41, 0.49)
        AddHandler CType(Me.Text146, Stimulsoft.Report.Components.StiComponent).BeforePrint, New System.EventHandler(AddressOf Me.Text146_Conditions)
        CType(Me.Text146, Stimulsoft.Report.Components.StiComponent).Guid = "4655981feffe4184b83356248aa295b5"
        CType(Me.Text146, Stimulsoft.Report.Components.StiComponent).Name = "Text146"
        AddHandler CType(Me.Text146, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text146__GetValue)
        Me.Text146.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text146.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Bottom
        Me.Text146.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text146.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text146.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.Text146, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text146.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text146.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
        Me.Text146.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text145
        '
        Me.Text145 = New Stimulsoft.Report.Components.StiText
        Me.Text145.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.41, 0.43, 0.38, 0.49)
        AddHandler CType(Me.Text145, Stimulsoft.Report.Components.StiComponent).BeforePrint, New System.EventHandler(AddressOf Me.Text145_Conditions)
        CType(Me.Text145, Stimulsoft.Report.Components.StiComponent).Guid = "00bdb4c2fb0e4d3f873509e72d0d0dd0"
        CType(Me.Text145, Stimulsoft.Report.Components.StiComponent).Name = "Text145"
        AddHandler CType(Me.Text145, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text145__GetValue)
        Me.Text145.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text145.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Bottom
        Me.Text145.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text145.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text145.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.Text145, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text145.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text145.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
        Me.Text145.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text42
        '
        Me.Text42 = New Stimulsoft.Report.Components.StiText
        Me.Text42.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.59, 0.43, 0.38, 0.47)
        AddHandler CType(Me.Text42, Stimulsoft.Report.Components.StiComponent).BeforePrint, New System.EventHandler(AddressOf Me.Text42_Conditions)
        CType(Me.Text42, Stimulsoft.Report.Components.StiComponent).Guid = "4958fc03cf1140fc977ae70ea35750cb"
        CType(Me.Text42, Stimulsoft.Report.Components.StiComponent).Name = "Text42"
        AddHandler CType(Me.Text42, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text42__GetValue)
        Me.Text42.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text42.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Bottom
        Me.Text42.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text42.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text42.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.Text42, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text42.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text42.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
        Me.Text42.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text136
        '
        Me.Text136 = New Stimulsoft.Report.Components.StiText
        Me.Text136.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.99, 0.43, 0.38, 0.47)
        AddHandler CType(Me.Text136, Stimulsoft.Report.Components.StiComponent).BeforePrint, New System.EventHandler(AddressOf Me.Text136_Conditions)
        CType(Me.Text136, Stimulsoft.Report.Components.StiComponent).Guid = "1b7bbb30c3744b419952a806784f2a95"
        CType(Me.Text136, Stimulsoft.Report.Components.StiComponent).Name = "Text136"
        AddHandler CType(Me.Text136, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text136__GetValue)
        Me.Text136.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text136.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Bottom
        Me.Text136.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text136.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text136.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.Text136, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text136.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text136.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
        Me.Text136.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text43
        '
        Me.Text43 = New Stimulsoft.Report.Components.StiText
        Me.Text43.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.76, 0.43, 0.4, 0.49)
        AddHandler CType(Me.Text43, Stimulsoft.Report.Components.StiComponent).BeforePrint, New System.EventHandler(AddressOf Me.Text43_Conditions)
        CType(Me.Text43, Stimulsoft.Report.Components.StiComponent).Guid = "a9cda555979e44f7ae59b9f0c6843fbc"
        CType(Me.Text43, Stimulsoft.Report.Components.StiComponent).Name = "Text43"
        AddHandler CType(Me.Text43, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text43__GetValue)
        Me.Text43.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text43.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Bottom
        Me.Text43.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text43.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text43.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.Text43, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text43.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text43.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
        Me.Text43.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text41
        '
        Me.Text41 = New Stimulsoft.Report.Components.StiText
        Me.Text41.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.18, 0.45, 0.38, 0.46)
        AddHandler CType(Me.Text41, Stimulsoft.Report.Components.StiComponent).BeforePrint, New System.EventHandler(AddressOf Me.Text41_Conditions)
        CType(Me.Text41, Stimulsoft.Report.Components.StiComponent).Guid = "b8396c0bb4f7481086ab5edf535a7180"
        CType(Me.Text41, Stimulsoft.Report.Components.StiComponent).Name = "Text41"
        AddHandler CType(Me.Text41, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text41__GetValue)
        Me.Text41.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text41.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Bottom
        Me.Text41.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text41.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text41.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.Text41, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text41.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text41.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
        Me.Text41.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text8
        '
        Me.Text8 = New Stimulsoft.Report.Components.StiText
        Me.Text8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.23, 0.44, 0.3, 0.16)
        CType(Me.Text8, Stimulsoft.Report.Components.StiComponent).Name = "Text8"
        AddHandler CType(Me.Text8, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text8__GetValue)
        Me.Text8.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text8.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text8.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text8.Font = New System.Drawing.Font("Arial", 8.0!)
        CType(Me.Text8, Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.Text8, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text8.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text8.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text8.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text11
        '
        Me.Text11 = New Stimulsoft.Report.Components.StiText
        Me.Text11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.29, 0.68, 1.35, 0.16)
        CType(Me.Text11, Stimulsoft.Report.Components.StiComponent).Guid = "d868dd8ba4ca4fe8b6528ed32f326943"
        CType(Me.Text11, Stimulsoft.Report.Components.StiComponent).Name = "Text11"
        AddHandler CType(Me.Text11, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text11__GetValue)
        Me.Text11.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text11.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text11.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text11.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.Text11, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text11.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text11.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text11.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text115
        '
        Me.Text115 = New Stimulsoft.Report.Components.StiText
        Me.Text115.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.8, 0.5, 0.3, 0.2)
        CType(Me.Text115, Stimulsoft.Report.Components.StiComponent).Guid = "fca46dcc90a44e0ebeb71c46e2215e8f"
        Me.Text115.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text115, Stimulsoft.Report.Components.StiComponent).Name = "Text115"
        AddHandler CType(Me.Text115, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text115__GetValue)
        Me.Text115.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text115.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text115.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text115.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text115.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.Text115, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text115.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text115.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text115.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text116
        '
        Me.Text116 = New Stimulsoft.Report.Components.StiText
        Me.Text116.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.13, 0.11, 0.17, 0.2)
        CType(Me.Text116, Stimulsoft.Report.Components.StiComponent).Guid = "0af733f456e94a31b44637c87f7e2843"
        Me.Text116.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text116, Stimulsoft.Report.Components.StiComponent).Name = "Text116"
        AddHandler CType(Me.Text116, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text116__GetValue)
        Me.Text116.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text116.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text116.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text116.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text116.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.Text116, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text116.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text116.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text116.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text117
        '
        Me.Text117 = New Stimulsoft.Report.Components.StiText
        Me.Text117.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.32, 0.11, 0.17, 0.2)
        CType(Me.Text117, Stimulsoft.Report.Components.StiComponent).Guid = "6292c7dc95ac4821874038b152e32582"
        Me.Text117.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text117, Stimulsoft.Report.Components.StiComponent).Name = "Text117"
        AddHandler CType(Me.Text117, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text117__GetValue)
        Me.Text117.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text117.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text117.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text117.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text117.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.Text117, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text117.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text117.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text117.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text118
        '
        Me.Text118 = New Stimulsoft.Report.Components.StiText
        Me.Text118.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.52, 0.11, 0.17, 0.2)
        CType(Me.Text118, Stimulsoft.Report.Components.StiComponent).Guid = "6218a15f645f42278c747516b302f88b"
        Me.Text118.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text118, Stimulsoft.Report.Components.StiComponent).Name = "Text118"
        AddHandler CType(Me.Text118, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text118__GetValue)
        Me.Text118.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text118.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text118.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text118.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text118.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.Text118, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text118.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text118.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text118.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text119
        '
        Me.Text119 = New Stimulsoft.Report.Components.StiText
        Me.Text119.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.71, 0.11, 0.17, 0.2)
        CType(Me.Text119, Stimulsoft.Report.Components.StiComponent).Guid = "4754dac2a7dd48ab940eebe2f354df9f"
        Me.Text119.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text119, Stimulsoft.Report.Components.StiComponent).Name = "Text119"
        AddHandler CType(Me.Text119, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text119__GetValue)
        Me.Text119.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text119.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text119.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text119.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text119.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.Text119, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text119.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text119.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text119.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text120
        '
        Me.Text120 = New Stimulsoft.Report.Components.StiText
        Me.Text120.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.93, 0.11, 0.17, 0.2)
        CType(Me.Text120, Stimulsoft.Report.Components.StiComponent).Guid = "e9eec3596d9f4696b655e59500e4e244"
        Me.Text120.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text120, Stimulsoft.Report.Components.StiComponent).Name = "Text120"
        AddHandler CType(Me.Text120, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text120__GetValue)
        Me.Text120.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text120.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text120.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text120.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text120.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.Text120, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text120.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text120.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text120.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text121
        '
        Me.Text121 = New Stimulsoft.Report.Components.StiText
        Me.Text121.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.13, 0.11, 0.26, 0.2)
        CType(Me.Text121, Stimulsoft.Report.Components.StiComponent).Guid = "dcde544fbedc429fa51b92aa0f93038d"
        Me.Text121.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text121, Stimulsoft.Report.Components.StiComponent).Name = "Text121"
        AddHandler CType(Me.Text121, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text121__GetValue)
        Me.Text121.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text121.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text121.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text121.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text121.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.Text121, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text121.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text121.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text121.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text122
        '
        Me.Text122 = New Stimulsoft.Report.Components.StiText
        Me.Text122.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.42, 0.11, 0.18, 0.2)
        CType(Me.Text122, Stimulsoft.Report.Components.StiComponent).Guid = "768ed702f64b493c96ffb50a07383caa"
        Me.Text122.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text122, Stimulsoft.Report.Components.StiComponent).Name = "Text122"
        AddHandler CType(Me.Text122, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text122__GetValue)
        Me.Text122.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text122.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text122.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text122.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text122.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.Text122, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text122.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text122.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text122.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text123
        '
        Me.Text123 = New Stimulsoft.Report.Components.StiText
        Me.Text123.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.64, 0.11, 0.16, 0.2)
        CType(Me.Text123, Stimulsoft.Report.Components.StiComponent).Guid = "0bc8eb88a1d54c628eda32921bd694a5"
        Me.Text123.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text123, Stimulsoft.Report.Components.StiComponent).Name = "Text123"
        AddHandler CType(Me.Text123, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text123__GetValue)
        Me.Text123.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text123.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text123.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text123.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text123.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.Text123, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text123.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text123.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text123.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text124
        '
        Me.Text124 = New Stimulsoft.Report.Components.StiText
        Me.Text124.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.83, 0.01, 0.18, 0.4)
        CType(Me.Text124, Stimulsoft.Report.Components.StiComponent).Guid = "33db664fa71b4fd3a658a4b3888ab40d"
        Me.Text124.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text124, Stimulsoft.Report.Components.StiComponent).Name = "Text124"
        AddHandler CType(Me.Text124, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text124__GetValue)
        Me.Text124.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text124.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text124.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text124.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text124.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.Text124, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text124.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text124.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text124.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text125
        '
        Me.Text125 = New Stimulsoft.Report.Components.StiText
        Me.Text125.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.03, 0.01, 0.18, 0.4)
        CType(Me.Text125, Stimulsoft.Report.Components.StiComponent).Guid = "b6f154eae983482cadec99db29145f29"
        Me.Text125.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text125, Stimulsoft.Report.Components.StiComponent).Name = "Text125"
        AddHandler CType(Me.Text125, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text125__GetValue)
        Me.Text125.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text125.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text125.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text125.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text125.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.Text125, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text125.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text125.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text125.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text126
        '
        Me.Text126 = New Stimulsoft.Report.Components.StiText
        Me.Text126.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.24, 0, 0.18, 0.4)
        CType(Me.Text126, Stimulsoft.Report.Components.StiComponent).Guid = "e702066f97014a9b97f599425acc0412"
        Me.Text126.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text126, Stimulsoft.Report.Components.StiComponent).Name = "Text126"
        AddHandler CType(Me.Text126, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text126__GetValue)
        Me.Text126.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text126.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text126.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text126.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text126.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.Text126, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text126.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text126.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text126.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text127
        '
        Me.Text127 = New Stimulsoft.Report.Components.StiText
        Me.Text127.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.45, 0.02, 0.18, 0.4)
        CType(Me.Text127, Stimulsoft.Report.Components.StiComponent).Guid = "3f3c1b31330a4330a4ce521c92998d81"
        Me.Text127.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text127, Stimulsoft.Report.Components.StiComponent).Name = "Text127"
        AddHandler CType(Me.Text127, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text127__GetValue)
        Me.Text127.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text127.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text127.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text127.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text127.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.Text127, Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text127.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text127.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text127.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text128
        '
        Me.Text128 = New Stimulsoft.Report.Components.StiText
        Me.InitializeComponent4()
    End Sub

End Class
