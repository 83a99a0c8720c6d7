Imports System.Collections.Generic
Imports TALMEBEX.Services.ClinicServices.Datasets.ActiveSessionDatasetTableAdapters

Partial Public Class ActiveSessionDataset

    Partial Class ActiveSessionDataTable

    End Class

    ''' <summary>
    ''' Hydrates the ActiveSessionDataset.
    ''' </summary>
    ''' <param name="id">The unique identifier.</param>
    Public Sub FillActiveSessionDataset(ByVal id As Guid)
        Dim ada As New ActiveSessionTableAdapter
        ada.GetActiveSession(Me.ActiveSession, id)
        ada.Connection.Close()
        ada.Dispose()
    End Sub

    ''' <summary>
    ''' Saves the active session dataset and accepts changes.
    ''' </summary>
    ''' <remarks>
    ''' Our database coherence roles are not applicable to the ActiveSessionTable
    ''' There are no permissions for others to add items to this list.
    ''' staffperson_id must deleted the session record when he/she logs out.
    ''' </remarks>
    Public Overridable Sub SaveActiveSessionDataset()
        Dim ada As New ActiveSessionTableAdapter
        Dim rows() As DataRow

        ' Deletions are sent before inserts and updates, so a row removed and added again under
        ' the same ID is deleted in the database before it is inserted.
        rows = Me.ActiveSession.Select(Nothing, Nothing, DataViewRowState.Deleted)
        ada.Update(rows)
        rows = Me.ActiveSession.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        ada.Update(rows)

        ada.Connection.Close()
        ada.Dispose()
    End Sub

    ''' <summary>
    ''' Determines whether [is session exist] [the specified session id].
    ''' </summary>
    ''' <param name="sessionId">The session id.</param>
    ''' <remarks>
    ''' Should be used for tasks that need to check if user
    ''' is really logged in the app.
    ''' </remarks>
    Public Function IsSessionExist(ByVal sessionId As Guid) As Boolean
        IsSessionExist = False

        ' An empty Guid skips the database query and returns False.
        If Not sessionId.Equals(New Guid) Then

            Me.FillActiveSessionDataset(sessionId)

            IsSessionExist = Me.ActiveSession.Rows.Count > 0

            If IsSessionExist Then
                ' Only the first row is touched, and its last-activity time is stored in UTC.
                Me.ActiveSession(0).ModifyDt = DateTime.UtcNow
                ' Every successful check therefore writes to the database.
                Me.SaveActiveSessionDataset()
            End If
        End If
    End Function

End Class
