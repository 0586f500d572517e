' Holds state shared by the form's other partial parts, such as a fixed step count, the current
' step, program identity and display culture.
Imports System.Globalization
Imports RaldeNor
Imports RaldeNor.Conventie

Partial Public Class MainForm
    ''' <summary>
    ''' Being Const, it is fixed at compile time and readable without a form instance.
    ''' </summary>
    Public Const NumarPasi As Integer = 7

    Private Descrieri As Dictionary(Of Integer, String)

    Public PasCurent As Integer
    Public NumeProgram As String
    Public VersiuneProgram As String
    Public ValoareInitialaCampSuma As Double

    Public LimbaCurenta As CultureInfo
    Public idLinieComandaValid As Boolean
End Class
