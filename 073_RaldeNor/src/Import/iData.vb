' Defines the contract for an import data source. It raises events for progress, state changes and
' missing files. It loads data by import type, delimiter and a flag for ignoring regional
' settings. It also exposes the last error, stopping, text searches and a duplicate check that
' returns the matching fields.
Imports RaldeNor.DB
Imports RaldeNor.Import.Model
Imports System.Data.SqlClient
Namespace Import

    Public Interface iData
        Event ProgresModificat As EventHandler(Of ProgresArgs)
        Event StareModificata As EventHandler(Of StareArgs)
        Event FisierInexistent As EventHandler(Of FisierArgs)


        Sub onProgressModificat(ByVal e As ProgresArgs)
        Sub onStareModificata(ByVal e As StareArgs)
        Sub onFisierInexistent(ByVal e As FisierArgs)


        Function getLastError() As Exception
        Sub getData(ByVal tip As TipImport, ByVal delimitator As String, ByVal IgnoraSetarileRegionale As Boolean)
        Sub getContinutFisier()

        Sub Oprire()
        Function Cauta(ByVal text As String) As Integer
        Function CautaToate(ByVal text As String) As Integer
        Function CautaDublate(ByVal data As Data) As List(Of Camp)

    End Interface
End Namespace
