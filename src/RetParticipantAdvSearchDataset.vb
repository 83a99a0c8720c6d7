' Loads participant advanced-search results into this dataset's RetParticipantAdvSearch table
' through a table adapter created for a single call, passing every criterion through unchanged.
Option Strict Off
Option Explicit On

Imports System

Partial Class RetParticipantAdvSearchDataset

    Public Sub Fill(ByVal currentFamilyId As System.Nullable(Of Integer), ByVal FFLocalAgencyID As System.Nullable(Of Integer), ByVal clinicID As System.Nullable(Of Integer), ByVal lastName As String, ByVal firstName As String, ByVal birthDt As String, ByVal useSoundexSearch As System.Nullable(Of Boolean), ByVal aliasName As System.Nullable(Of Boolean), ByVal zipCode As String, ByVal areaCd As String, ByVal phoneNr As String)
    Dim adapter As New TALMEBEX.Services.ClinicServices.Datasets.RetParticipantAdvSearchDatasetTableAdapters.RetParticipantAdvSearchTableAdapter
    ' Nullable and string criteria are forwarded as given, so any filtering or soundex matching
    ' happens inside the adapter's query.
    adapter.Fill(Me.RetParticipantAdvSearch, currentFamilyId, FFLocalAgencyID, clinicID, lastName, firstName, birthDt, useSoundexSearch, aliasName, zipCode, areaCd, phoneNr)
    ' The connection is closed explicitly before the adapter is disposed.
    adapter.Connection.Close()
    adapter.Dispose()
  End Sub
End Class
