' Runs stored procedures, plus one parameterised text query, against the database named by
' My.Settings.WICConnectionString. Each public method creates its own SqlConnection, builds a
' command with typed parameters and opens the connection just before executing. It then turns the
' result into a Guid?, string, dictionary or Boolean, and closes the connection in a Finally
' block. No state is kept between calls, so the methods can be called in any order. Database or
' conversion errors are not caught here: they reach the caller once the Finally block has run.
#Region " Imports "

Imports System.Xml.Linq
Imports System.Data.SqlClient

#End Region

''' <summary>
''' Has no fields, so one instance can serve any number of sequential calls; every method gets its
''' connection settings from My.Settings at call time.
''' </summary>
Public Class ClinicServicesDataUtility

    ''' <summary>
    ''' Sends the whole XML document to usp_CS_CheckForSFIs and builds a map from each row, with
    ''' column 0 as the Guid key and column 1 as an optional Guid value. An empty result gives an
    ''' empty dictionary. If two rows share a key, Dictionary.Add throws ArgumentException, and the
    ''' connection is still closed by the Finally block.
    ''' </summary>
    Public Function GetStateFIs(ByVal xDoc As XDocument) As Dictionary(Of Guid, Guid?)

        Dim SFIDictionary As New Dictionary(Of Guid, Guid?)

        Dim conWIC As New SqlConnection
        Dim cmdCheckForSFIs As SqlCommand

        Try
            conWIC.ConnectionString = My.Settings.WICConnectionString
            cmdCheckForSFIs = conWIC.CreateCommand
            cmdCheckForSFIs.CommandType = CommandType.StoredProcedure
            cmdCheckForSFIs.CommandText = "usp_CS_CheckForSFIs"
            cmdCheckForSFIs.Parameters.Add(New SqlParameter("@SFIs", SqlDbType.Xml))
            ' The document is serialised with ToString into the Xml parameter, so a Nothing xDoc
            ' throws NullReferenceException before any connection is opened.
            cmdCheckForSFIs.Parameters("@SFIs").Value = xDoc.ToString
            conWIC.Open()
            Dim drSFIs As SqlDataReader = cmdCheckForSFIs.ExecuteReader

            While drSFIs.Read

                ' A database NULL in column 1 cannot be cast to Guid, so it is stored as Nothing
                ' in the Guid? slot; column 0 is cast directly and a NULL there would throw
                ' InvalidCastException.
                If Not IsDBNull(drSFIs(1)) Then
                    SFIDictionary.Add(CType(drSFIs(0), Guid), CType(drSFIs(1), Guid))
                Else
                    SFIDictionary.Add(CType(drSFIs(0), Guid), Nothing)
                End If
            End While

        Finally
            ' Runs on success and on every exception, including one raised before Open, when the
            ' state is still Closed and nothing is done.
            If Not conWIC.State = ConnectionState.Closed Then

                conWIC.Close()
            End If

        End Try

        ' Reached only when the whole read loop finished; an exception inside Try skips this and
        ' no partial dictionary is returned.
        Return SFIDictionary

    End Function

    Public Function GetStateRxs(ByVal xDoc As XDocument) As Dictionary(Of Guid, Guid?)

        Dim SRxDictionary As New Dictionary(Of Guid, Guid?)

        Dim conWIC As New SqlConnection
        Dim cmdCheckForSRxs As SqlCommand

        Try
            conWIC.ConnectionString = My.Settings.WICConnectionString
            cmdCheckForSRxs = conWIC.CreateCommand
            cmdCheckForSRxs.CommandType = CommandType.StoredProcedure
            cmdCheckForSRxs.CommandText = "usp_CS_CheckForSRxs"
            cmdCheckForSRxs.Parameters.Add(New SqlParameter("@SRxs", SqlDbType.Xml))
            cmdCheckForSRxs.Parameters("@SRxs").Value = xDoc.ToString
            conWIC.Open()
            Dim drSRxs As SqlDataReader = cmdCheckForSRxs.ExecuteReader

            While drSRxs.Read
                ' Same NULL handling as in GetStateFIs: only a non-NULL column 1 is cast to Guid.
                If Not IsDBNull(drSRxs(1)) Then
                    SRxDictionary.Add(CType(drSRxs(0), Guid), CType(drSRxs(1), Guid))
                Else
                    SRxDictionary.Add(CType(drSRxs(0), Guid), Nothing)
                End If
            End While

        Finally
            If Not conWIC.State = ConnectionState.Closed Then

                conWIC.Close()
            End If

        End Try

        Return SRxDictionary

    End Function

    Public Function GetStateFI(ByVal items As String, ByVal totalContents As Byte) As Guid?

        Dim returnId As Guid? = Nothing

        Dim conWIC As New SqlConnection
        Dim cmdGetStateFI As SqlCommand
        Dim paramItems As SqlParameter
        Dim paramTotalContents As SqlParameter
        Dim paramStateFI As SqlParameter

        Try
            conWIC.ConnectionString = My.Settings.WICConnectionString
            cmdGetStateFI = conWIC.CreateCommand
            cmdGetStateFI.CommandType = CommandType.StoredProcedure
            cmdGetStateFI.CommandText = "usp_CS_GetStateFI"
            With cmdGetStateFI.Parameters
                paramItems = New SqlParameter("@items", SqlDbType.VarChar, 10000)
                .Add(paramItems)
                ' A Byte argument fits the TinyInt range 0 to 255 exactly, so no value the caller
                ' can pass is out of range for the parameter.
                paramTotalContents = New SqlParameter("@totalContents", SqlDbType.TinyInt, 3)
                .Add(paramTotalContents)
                paramStateFI = New SqlParameter("@SFIId", SqlDbType.UniqueIdentifier, 1000)
                .Add(paramStateFI)
            End With

            cmdGetStateFI.Parameters("@items").Value = items
            cmdGetStateFI.Parameters("@totalContents").Value = totalContents
            ' The output direction must be set before ExecuteNonQuery; the value is only available
            ' after the command has run.
            cmdGetStateFI.Parameters("@SFIId").Direction = ParameterDirection.Output

            conWIC.Open()
            cmdGetStateFI.ExecuteNonQuery()
            ' An output parameter the procedure never sets comes back as DBNull.Value, which is
            ' why the cast is guarded; returnId then stays Nothing.
            If Not IsDBNull(cmdGetStateFI.Parameters("@SFIId").Value) Then
                returnId = CType(cmdGetStateFI.Parameters("@SFIId").Value, Guid?)
            End If

        Finally
            If Not conWIC.State = ConnectionState.Closed Then
                conWIC.Close()
            End If

        End Try

        Return returnId

    End Function

    Public Function GetStateRx(ByVal items As String, ByVal totalContents As Byte) As Guid?

        Dim returnId As Guid? = Nothing

        Dim conWIC As New SqlConnection
        Dim cmdGetStateRX As SqlCommand
        Dim paramItems As SqlParameter
        Dim paramTotalContents As SqlParameter
        Dim paramStateRx As SqlParameter

        Try
            conWIC.ConnectionString = My.Settings.WICConnectionString
            cmdGetStateRX = conWIC.CreateCommand
            cmdGetStateRX.CommandType = CommandType.StoredProcedure
            cmdGetStateRX.CommandText = "usp_CS_GetStateRX"
            With cmdGetStateRX.Parameters
                paramItems = New SqlParameter("@items", SqlDbType.VarChar, 10000)
                .Add(paramItems)
                paramTotalContents = New SqlParameter("@totalContents", SqlDbType.TinyInt, 3)
                .Add(paramTotalContents)
                paramStateRx = New SqlParameter("@SRxId", SqlDbType.UniqueIdentifier, 1000)
                .Add(paramStateRx)
            End With
            cmdGetStateRX.Parameters("@items").Value = items
            cmdGetStateRX.Parameters("@totalContents").Value = totalContents
            cmdGetStateRX.Parameters("@SRxId").Direction = ParameterDirection.Output

            conWIC.Open()
            cmdGetStateRX.ExecuteNonQuery()
            ' Same guard as GetStateFI: only a non-NULL output value is converted into the Guid?
            ' result.
            If Not IsDBNull(cmdGetStateRX.Parameters("@SRxId").Value) Then
                returnId = CType(cmdGetStateRX.Parameters("@SRxId").Value, Guid?)
            End If

        Finally
            If Not conWIC.State = ConnectionState.Closed Then
                conWIC.Close()
            End If

        End Try

        Return returnId

    End Function

    Public Function UpdateRetrieveParticipants(ByVal bfamID As Guid, _
                                               ByVal memberIDList As String, _
                                               ByVal stfpID As Guid) As String

        Dim message As String = String.Empty

        Dim conWIC As New SqlConnection
        Dim cmdUpdateRParticipants As SqlCommand
        Dim paramBFamID As SqlParameter
        Dim paramFFMembers As SqlParameter
        Dim paramStfpID As SqlParameter
        Dim paramMessage As SqlParameter

        Try
            conWIC.ConnectionString = My.Settings.WICConnectionString
            cmdUpdateRParticipants = conWIC.CreateCommand
            cmdUpdateRParticipants.CommandType = CommandType.StoredProcedure
            cmdUpdateRParticipants.CommandText = "dbo.usp_RetrieveParticipants"
            With cmdUpdateRParticipants.Parameters
                paramBFamID = New SqlParameter("@RetrieveBFam_ID", SqlDbType.UniqueIdentifier, 1000)
                .Add(paramBFamID)
                paramFFMembers = New SqlParameter("@FFMemberIDList", SqlDbType.VarChar, 10000)
                .Add(paramFFMembers)
                paramStfpID = New SqlParameter("@Stfp_ID", SqlDbType.UniqueIdentifier, 1000)
                .Add(paramStfpID)
                ' For a variable-length output parameter the Size sets the buffer for the text
                ' read back, so a message is returned at most 10000 characters long.
                paramMessage = New SqlParameter("@Message", SqlDbType.VarChar, 10000)
                .Add(paramMessage)
            End With
            cmdUpdateRParticipants.Parameters("@RetrieveBFam_ID").Value = bfamID
            cmdUpdateRParticipants.Parameters("@FFMemberIDList").Value = memberIDList
            cmdUpdateRParticipants.Parameters("@Stfp_ID").Value = stfpID
            cmdUpdateRParticipants.Parameters("@Message").Direction = ParameterDirection.Output

            conWIC.Open()
            cmdUpdateRParticipants.ExecuteNonQuery()
            If Not IsDBNull(cmdUpdateRParticipants.Parameters("@Message").Value) Then
                message = CType(cmdUpdateRParticipants.Parameters("@Message").Value, String)
            End If

            ' Returning from inside Try still runs the Finally block, so the connection is closed
            ' before the caller receives the message.
            Return message

        Finally
            If Not conWIC.State = ConnectionState.Closed Then
                conWIC.Close()
            End If

        End Try

    End Function

    ''' <summary>
    ''' Runs usp_UpdateWaitingListParticiant with the participant id, a one-character action and the
    ''' staff-side id; nothing is read back. The connection string is given to the constructor
    ''' outside Try, but nothing is open at that point.
    ''' </summary>
    Public Sub WaitingListUpdate(ByVal participantId As Guid, _
                           ByVal action As String, ByVal stfpID As Guid)

        Dim connection As New SqlConnection( _
            My.Settings.WICConnectionString)
        Dim command As SqlCommand = connection.CreateCommand
        Try
            command.CommandType = CommandType.StoredProcedure
            command.CommandText = "usp_UpdateWaitingListParticiant"
            With command
                .Parameters.Add( _
                    New SqlParameter("@Part_ID", SqlDbType.UniqueIdentifier, 1000))
                .Parameters.Add( _
                    New SqlParameter("@Action", SqlDbType.Char, 1))
                .Parameters.Add( _
                    New SqlParameter("@Stfp_ID", SqlDbType.UniqueIdentifier, 1000))
                .Parameters("@Part_ID").Value = participantId
                .Parameters("@Action").Value = action
                .Parameters("@Stfp_ID").Value = stfpID
                ' Open comes after all parameters are set, so a failure while building them never
                ' leaves a connection open.
                connection.Open()
                .ExecuteNonQuery()
            End With
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
    End Sub

    Public Sub BFPCAssignment(ByVal benefitFamilyId As Guid, _
              ByVal BFPCId As Guid?, ByVal stfpID As Guid)

        Dim connection As New SqlConnection( _
            My.Settings.WICConnectionString)
        Dim command As SqlCommand = connection.CreateCommand
        Try
            With command
                .CommandType = CommandType.StoredProcedure
                .CommandText = "usp_BFPCAssignment"
                .Parameters.Add( _
                New SqlParameter("@BFam_ID", _
                    SqlDbType.UniqueIdentifier, _
                    1000))
                ' The long SqlParameter constructor takes the value as its last argument and marks
                ' the parameter nullable. When BFPCId has no value, DBNull.Value is sent so the
                ' procedure receives SQL NULL rather than a missing parameter.
                If BFPCId.HasValue Then
                    .Parameters.Add(New SqlParameter( _
                                    "@BFPC_ID", SqlDbType.UniqueIdentifier, 1000, ParameterDirection.Input, _
                                    True, CType(0, Byte), CType(0, Byte), Nothing, DataRowVersion.Current, BFPCId.Value))
                Else
                    .Parameters.Add(New SqlParameter( _
                                    "@BFPC_ID", SqlDbType.UniqueIdentifier, 1000, ParameterDirection.Input, _
                                    True, CType(0, Byte), CType(0, Byte), Nothing, DataRowVersion.Current, DBNull.Value))
                End If
                .Parameters.Add( _
                 New SqlParameter("@Stfp_ID", SqlDbType.UniqueIdentifier, 1000))

                ' @BFPC_ID already carries its value from the constructor, so only the two
                ' remaining parameters are filled here.
                .Parameters("@BFam_ID").Value = benefitFamilyId
                .Parameters("@Stfp_ID").Value = stfpID
                connection.Open()
                .ExecuteNonQuery()
            End With
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Runs usp_UpdateManualFI with the FI id, the participant id and first and last use dates;
    ''' nothing is read back.
    ''' </summary>
    Public Sub ManualFIUpdate(ByVal fiId As Guid, _
             ByVal participantId As Guid, _
             ByVal firstUseDt As Date, ByVal lastUseDt As Date)

        Dim connection As New SqlConnection( _
            My.Settings.WICConnectionString)
        Dim command As SqlCommand = connection.CreateCommand
        Try
            command.CommandType = CommandType.StoredProcedure
            command.CommandText = "usp_UpdateManualFI"
            With command
                .Parameters.Add( _
                    New SqlParameter("@FI_ID", SqlDbType.UniqueIdentifier, 1000))
                .Parameters.Add( _
                    New SqlParameter("@Part_ID", SqlDbType.UniqueIdentifier, 1000))
                ' SmallDateTime keeps only minute precision and has a narrower range than .NET
                ' Date, so seconds are rounded and a Date outside its range fails when the command
                ' runs.
                .Parameters.Add( _
                    New SqlParameter("@FirstUseDt", SqlDbType.SmallDateTime))
                .Parameters.Add( _
                     New SqlParameter("@LastUseDt", SqlDbType.SmallDateTime))
                .Parameters("@FI_ID").Value = fiId
                .Parameters("@Part_ID").Value = participantId
                .Parameters("@FirstUseDt").Value = firstUseDt
                .Parameters("@LastUseDt").Value = lastUseDt
                connection.Open()
                .ExecuteNonQuery()
            End With
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Looks up a clinic id for an economic unit number through usp_GetCurrentClinicForEU,
    ''' returning Nothing when there is none.
    ''' </summary>
    Public Function GetClinicIdByEconmicUnitNumber(ByVal economicUnitNumber As Long) As Guid?

        Dim connection As New SqlConnection( _
            My.Settings.WICConnectionString)
        Dim command As SqlCommand = connection.CreateCommand

        Dim result As Object
        Dim returnValue As Guid? = Nothing
        Try
            command.CommandType = CommandType.StoredProcedure
            command.CommandText = "usp_GetCurrentClinicForEU"
            With command
                .Parameters.Add( _
                    New SqlParameter("@EUNumber", SqlDbType.BigInt))
                .Parameters("@EUNumber").Value = economicUnitNumber

                connection.Open()
                ' ExecuteScalar returns the first column of the first row. It returns Nothing when
                ' the procedure yields no rows and DBNull.Value when that cell is NULL; both leave
                ' returnValue as Nothing.
                result = .ExecuteScalar
                If Not result Is Nothing AndAlso Not result Is DBNull.Value Then
                    ' The cast assumes the column is a uniqueidentifier; any other type throws
                    ' InvalidCastException, and the connection is still closed by Finally.
                    returnValue = CType(result, Guid)
                End If
            End With

        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try

        Return returnValue

    End Function

    ''' <summary>
    ''' Runs usp_UpdateAppointmentForTodayToSeen for a benefit family, passing the staff-side id
    ''' when it has one and SQL NULL otherwise.
    ''' </summary>
    Public Sub UpdateAppointmentForTodayToSeen(ByVal benefitFamilyId As Guid, _
          ByVal stfpID As Guid?)

        Dim connection As New SqlConnection( _
            My.Settings.WICConnectionString)
        Dim command As SqlCommand = connection.CreateCommand
        Try
            With command
                .CommandType = CommandType.StoredProcedure
                .CommandText = "usp_UpdateAppointmentForTodayToSeen"
                .Parameters.Add( _
                   New SqlParameter("@bfam_id", SqlDbType.UniqueIdentifier, 1000))
                ' Same pattern as BFPCAssignment: the value goes in through the constructor, and a
                ' missing stfpID becomes DBNull.Value so the procedure gets NULL.
                If stfpID.HasValue Then
                    .Parameters.Add(New SqlParameter( _
                                    "@stfp_id", SqlDbType.UniqueIdentifier, 1000, ParameterDirection.Input, _
                                    True, CType(0, Byte), CType(0, Byte), Nothing, DataRowVersion.Current, stfpID.Value))
                Else
                    .Parameters.Add(New SqlParameter( _
                                    "@stfp_id", SqlDbType.UniqueIdentifier, 1000, ParameterDirection.Input, _
                                    True, CType(0, Byte), CType(0, Byte), Nothing, DataRowVersion.Current, DBNull.Value))
                End If
                .Parameters("@bfam_id").Value = benefitFamilyId
                connection.Open()
                .ExecuteNonQuery()
            End With
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
    End Sub


    ''' <summary>
    ''' Runs usp_UpdateNumberOfFIsIssued with a clinic id and a count; the Byte argument matches the
    ''' TinyInt parameter range of 0 to 255.
    ''' </summary>
    Public Sub UpdateFINumbersIssued(ByVal clinicId As Guid, ByVal numberFIsIssued As Byte)

        Dim connection As New SqlConnection( _
            My.Settings.WICConnectionString)
        Dim command As SqlCommand = connection.CreateCommand
        Try
            command.CommandType = CommandType.StoredProcedure
            command.CommandText = "usp_UpdateNumberOfFIsIssued"
            With command
                .Parameters.Add( _
                    New SqlParameter("@clnId", SqlDbType.UniqueIdentifier, 1000))
                .Parameters.Add( _
                    New SqlParameter("@NumFIsIssued", SqlDbType.TinyInt))

                .Parameters("@clnId").Value = clinicId
                .Parameters("@NumFIsIssued").Value = numberFIsIssued

                connection.Open()
                .ExecuteNonQuery()

            End With
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when at least one check book of a different participant in the given growing
    ''' season overlaps the requested number range. The values travel as typed parameters, not text
    ''' spliced into the query.
    ''' </summary>
    Public Function CheckForFMCoupons(partId As Guid, firstCheckNr As Integer,
                                      lastCheckNr As Integer, growingSeasonId As Guid) As Boolean

        Dim connection As New SqlConnection(My.Settings.WICConnectionString)
        Dim command As SqlCommand = connection.CreateCommand
        Dim findResult As Object

        Dim doExist As Boolean = False

        Try

            With command

                .CommandType = CommandType.Text
                ' The check is True when either the first or the last requested number falls
                ' inside an existing book of another participant in the same growing season,
                ' or when the requested range contains the first number of such a book.
                ' BETWEEN is inclusive: against an existing book 100-150, a request of 140-160
                ' or 150-170 matches, while 151-170 does not.
                .CommandText = String.Concat(
                    "select COUNT(*) from FMCheckBook ",
                    "where Part_ID <> @Part_ID and ",
                    "FMGS_ID = @FMGS_ID and",
                    "((@FirstCheckNr between FirstCheckNr and LastCheckNr) or ",
                    "(@LastCheckNr between FirstCheckNr and LastCheckNr) or ",
                    "(FirstCheckNr between @FirstCheckNr and @LastCheckNr))")
                ' Rows with the caller's own Part_ID are excluded, so a participant's existing
                ' books never count against a new range of theirs.
                .Parameters.Add(New SqlParameter("@Part_ID", SqlDbType.UniqueIdentifier)).Value = partId
                .Parameters.Add(New SqlParameter("@FMGS_ID", SqlDbType.UniqueIdentifier)).Value = growingSeasonId
                ' The third condition catches a request that swallows a whole book: against an
                ' existing book 100-150, a request of 90-200 has neither end inside the book, but
                ' 100 lies between 90 and 200, so it matches.
                .Parameters.Add(New SqlParameter("@FirstCheckNr", SqlDbType.Int)).Value = firstCheckNr
                .Parameters.Add(New SqlParameter("@LastCheckNr", SqlDbType.Int)).Value = lastCheckNr

                ' Uses the same connection the command was created from, so the Finally check
                ' below closes it.
                .Connection.Open()

                findResult = .ExecuteScalar()

                If findResult IsNot Nothing AndAlso
                    findResult IsNot DBNull.Value Then

                    ' COUNT(*) yields an int, so DirectCast to Integer holds; any count above
                    ' zero, for example 2 overlapping books, gives True.
                    doExist = DirectCast(findResult, Integer) <> 0
                End If
            End With

        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try

        Return doExist

    End Function

End Class
