' A Windows Forms tool that gives an account number to each contact lacking one and then points
' that customer's instrument and additional-data records at the new number. On load it builds the
' DatabaseConnection setting from four one-line text files, and the button handler depends on that
' setting being set first. The handler asks the server to run a backup procedure, loads every
' contact, and for each qualifying contact finds an unused number. It writes the number through a
' query chosen by how many address lines are filled, then relinks matching instruments and three
' groups of additional data. A helper returns four random characters drawn from digits and
' upper-case letters.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Text

Public Class Form1

    ''' <summary>
    ''' All work runs on the UI thread inside one outer Try. Any exception after the backup step
    ''' stops the remaining contacts and is reported once, and writes already made for earlier
    ''' contacts stay in place.
    ''' </summary>
    Private Sub btnGenerateAcctNo_Click(sender As Object, e As EventArgs) Handles btnGenerateAcctNo.Click

        Dim NewAcctNo As String

        ' The wait cursor and Update calls repaint the form before long blocking calls. DoEvents
        ' inside the loops keeps the window responsive, and both the success path and the Catch
        ' path restore the default cursor.
        Me.Cursor = Cursors.WaitCursor
        Me.Update()

        Dim AcctNoPrefix As String = ""
        ' cname is declared outside the Try so the outer Catch can name the customer last started;
        ' it stays empty if the failure happens before the first qualifying contact.
        Dim cname As String = ""
        Dim caddress1 As String = ""
        Dim caddress2 As String = ""
        Dim caddress3 As String = ""
        Dim caddress4 As String = ""


        Try

            Dim TotalAcctNoGen As Integer = 0
            Dim TotalInstrumentsRelinked As Integer = 0

            ' This connection serves only the backup call and is opened and closed within the
            ' inner Try.
            Dim DatabaseConnection As New SqlConnection(My.Settings.Item("DatabaseConnection"))

            ' The inner Try makes a failed backup non-fatal: the user is told, and processing of
            ' contacts still goes ahead.
            Try
                Dim BackupToNASCommand As New SqlCommand("dbo.BackupToNas")
                BackupToNASCommand.Connection = DatabaseConnection
                BackupToNASCommand.CommandType = CommandType.StoredProcedure
                ' The timeout is in seconds, so the backup gets five minutes before the command
                ' fails into the inner Catch.
                BackupToNASCommand.CommandTimeout = 300

                DatabaseConnection.Open()

                lblStatus.Text = "Performing backup of Server Database"
                Me.Update()

                ' Each row the procedure returns shows its first two columns as two separate
                ' message boxes, and each box waits for the user before the run continues.
                Dim Reader As SqlDataReader = BackupToNASCommand.ExecuteReader()

                While Reader.Read()
                    MsgBox(Reader.GetString(0))
                    MsgBox(Reader.GetString(1))
                    System.Windows.Forms.Application.DoEvents()
                End While
                Reader.Close()
                DatabaseConnection.Close()

            Catch ex As Exception

                ' The connection is closed here as well, so it is not left open when the backup
                ' throws part way through.
                DatabaseConnection.Close()
                MsgBox("Server backup failed - continue")

            End Try

            lblStatus.Text = "Backup Performed, Loading Customer Database"
            Me.Update()

            ContactsTableAdapter.Fill(Dataset.Contacts)

            ' Value advances only for contacts that receive a number, so the bar fills completely
            ' only when every loaded contact qualifies.
            ProgressBarCustomerAccount.Maximum = Dataset.Contacts.Rows.Count
            ProgressBarCustomerAccount.Value = 0

            For Each row As DataRow In Dataset.Contacts

                System.Windows.Forms.Application.DoEvents()

                If ((IsDBNull(row.Item(0).ToString)) Or (row.Item(0).ToString = "")) And Not (row.Item(1).ToString) Is "" Then

                    cname = row.Item(1).ToString
                    caddress1 = row.Item(2).ToString
                    caddress2 = row.Item(3).ToString
                    caddress3 = row.Item(4).ToString
                    caddress4 = row.Item(5).ToString

                    lblStatus.Text = "Creating Account Number for Customer Name : " & row.Item(1).ToString
                    Me.Update()

                    AcctNoPrefix = row.Item(1).ToString

                    ' Prefix example: "Acme & Sons Ltd" loses its non-letters to give
                    ' "AcmeSonsLtd", becomes "ACMESONSLTD" and is cut to "ACME". A name such as
                    ' "J.B." gives "JB", and a name with no letters gives an empty prefix, so the
                    ' number is only digits.
                    Dim rgx As New System.Text.RegularExpressions.Regex("[^a-zA-Z]")

                    AcctNoPrefix = rgx.Replace(AcctNoPrefix, "")
                    AcctNoPrefix = AcctNoPrefix.ToUpper()
                    AcctNoPrefix = AcctNoPrefix.Substring(0, If(AcctNoPrefix.Length > 4, 4, AcctNoPrefix.Length))

                    ' The sequence restarts at 1 for each contact, so the first number tried is
                    ' the prefix followed by "0001", for example "ACME0001".
                    Dim AcctNosequence As Integer = 1

                    NewAcctNo = AcctNoPrefix & AcctNosequence.ToString("0000")

                    Dim AcctNoIsFree As Boolean = False

                    ' A separate table keeps the FillByAcctNo probes away from Dataset.Contacts,
                    ' which the outer For Each is still enumerating.
                    Dim ContactsDataTable As New Dataset.ContactsDataTable

                    ' The loop ends only when FillByAcctNo finds no contact holding NewAcctNo. The
                    ' "0000" format only pads, so a sequence above 9999 adds a fifth digit, as in
                    ' "ACME10000".
                    While Not AcctNoIsFree
                        ContactsTableAdapter.FillByAcctNo(ContactsDataTable, NewAcctNo)

                        If ContactsDataTable.Rows.Count > 0 Then

                            AcctNosequence += 1
                            NewAcctNo = AcctNoPrefix & AcctNosequence.ToString("0000")

                        Else

                            AcctNoIsFree = True

                        End If

                    End While

                    ' Converting to a millisecond string and back with CDate gives a timestamp
                    ' kept to millisecond precision.
                    Dim Timenow As Date = Now
                    Dim TimeNowString As String = Timenow.ToString("yyyy-MM-dd HH:mm:ss.fff")

                    If row.Item(2).ToString = Nothing Then

                        ContactsTableAdapter.CreateAcctNoCompNameOnly(NewAcctNo, CDate(TimeNowString), row.Item(1).ToString)

                    ElseIf row.Item(3).ToString = Nothing Then

                        ContactsTableAdapter.CreateAcctNo1Field(NewAcctNo, CDate(TimeNowString), row.Item(1).ToString, caddress1)

                    ElseIf row.Item(4).ToString = Nothing Then

                        ContactsTableAdapter.CreateAcctNo2Fields(NewAcctNo, CDate(TimeNowString), row.Item(1).ToString, caddress1, caddress2)

                    ElseIf row.Item(5).ToString = Nothing Then

                        ContactsTableAdapter.CreateAcctNo3Fields(NewAcctNo, CDate(TimeNowString), row.Item(1).ToString, caddress1, caddress2, caddress3)

                    Else

                        ContactsTableAdapter.CreateAcctNo(NewAcctNo, CDate(TimeNowString), row.Item(1).ToString, caddress1, caddress2, caddress3, caddress4)

                    End If

                    lblStatus.Text = "New Account Number : " & NewAcctNo
                    Me.Update()

                    'Update the Instruments Table

                    If caddress1 = Nothing Then

                        ' The same first-empty-line rule picks the instrument query, using the
                        ' caddress variables that hold columns 2 to 4 of the contact row.
                        InstrumentsTableAdapter.FillByCustomerNameOnly(Dataset.Instruments, row.Item(1).ToString)

                    ElseIf caddress2 = Nothing Then

                        InstrumentsTableAdapter.FillByCustomerName1Field(Dataset.Instruments, row.Item(1).ToString, caddress1)

                    ElseIf caddress3 = Nothing Then

                        InstrumentsTableAdapter.FillByCustomerName2Fields(Dataset.Instruments, row.Item(1).ToString, caddress1, caddress2)

                    Else

                        InstrumentsTableAdapter.FillByCustomerName(Dataset.Instruments, row.Item(1).ToString, caddress1, caddress2, caddress3)

                    End If

                    ' ClearBeforeFill is set, so Dataset.Instruments now holds only the rows
                    ' matched for this customer. The match uses the company name plus at most
                    ' address lines 1 to 3, never address line 4.
                    progressBarInstruments.Maximum = Dataset.Instruments.Rows.Count
                    progressBarInstruments.Value = 0

                    ' For This Customer , relink any instruments which may not have been relinked

                    For Each Instrumentrow As DataRow In Dataset.Instruments

                        ' Column 0 of each matched instrument identifies the row to update.
                        ' TotalInstrumentsRelinked keeps a running total across all customers,
                        ' while progressBarInstruments restarts for each one.
                        InstrumentsTableAdapter.UpdateInstrumentCustomerID(NewAcctNo, Instrumentrow.Item(0).ToString)

                        lblStatus.Text = "Updating Instrument Data For InstID : " & Instrumentrow.Item(0).ToString
                        Me.Update()

                        progressBarInstruments.Value += 1
                        TotalInstrumentsRelinked += 1

                    Next

                    If caddress1 = Nothing Then

                        ' Three passes follow (Cert, RetBy and DispTo). Each refills
                        ' Dataset.Additional_Data with its own name-and-address match and then
                        ' updates every row it holds, keyed by Cal_Ref and Inst_ID.
                        Additional_DataTableAdapter.FillByCert_CompanyNameOnly(Dataset.Additional_Data, row.Item(1).ToString)

                    ElseIf caddress2 = Nothing Then

                        Additional_DataTableAdapter.FillByCert_CompanyName1Field(Dataset.Additional_Data, row.Item(1).ToString, caddress1)

                    ElseIf caddress3 = Nothing Then

                        Additional_DataTableAdapter.FillByCert_CompanyName2Fields(Dataset.Additional_Data, row.Item(1).ToString, caddress1, caddress2)

                    Else

                        Additional_DataTableAdapter.FillByCert_CompanyName(Dataset.Additional_Data, row.Item(1).ToString, caddress1, caddress2, caddress3)

                    End If

                    If Dataset.Additional_Data.Rows.Count > 0 Then

                        For Each AdditionalDataRow As DataRow In Dataset.Additional_Data

                            lblStatus.Text = "Updating Returned By for Cal Ref " + AdditionalDataRow.Item("Cal_ref").ToString + "/" + AdditionalDataRow.Item("Inst_ID")
                            Me.Update()

                            ' The update passes the new number, the company name and all four
                            ' address lines, including caddress4, which the preceding fill never
                            ' matched on.
                            Additional_DataTableAdapter.UpdateCertDetails(NewAcctNo, row.Item(1).ToString, caddress1, caddress2, caddress3, caddress4, AdditionalDataRow.Item("Cal_Ref"), AdditionalDataRow.Item("Inst_ID"))

                        Next

                    End If

                    If caddress1 = Nothing Then

                        Additional_DataTableAdapter.FillByRetBy_CompanyNameOnly(Dataset.Additional_Data, row.Item(1).ToString)

                    ElseIf caddress2 = Nothing Then

                        Additional_DataTableAdapter.FillByRetBy_CompanyName1Field(Dataset.Additional_Data, row.Item(1).ToString, caddress1)

                    ElseIf caddress3 = Nothing Then

                        Additional_DataTableAdapter.FillByRetBy_CompanyName2Fields(Dataset.Additional_Data, row.Item(1).ToString, caddress1, caddress2)

                    Else

                        Additional_DataTableAdapter.FillByRetBy_CompanyName(Dataset.Additional_Data, row.Item(1).ToString, caddress1, caddress2, caddress3)

                    End If

                    If Dataset.Additional_Data.Rows.Count > 0 Then

                        For Each AdditionalDataRow As DataRow In Dataset.Additional_Data

                            lblStatus.Text = "Updating Returned By for Cal Ref " + AdditionalDataRow.Item("Cal_ref").ToString + "/" + AdditionalDataRow.Item("Inst_ID")
                            Me.Update()

                            ' This uses the same per-row key and argument list as the Cert pass,
                            ' but writes through UpdateRetBy.
                            Additional_DataTableAdapter.UpdateRetBy(NewAcctNo, row.Item(1).ToString, caddress1, caddress2, caddress3, caddress4, AdditionalDataRow.Item("Cal_Ref"), AdditionalDataRow.Item("Inst_ID"))

                        Next

                    End If

                    If caddress1 = Nothing Then

                        Additional_DataTableAdapter.FillByDispToCompanyNameOnly(Dataset.Additional_Data, row.Item(1).ToString)

                    ElseIf caddress2 = Nothing Then

                        Additional_DataTableAdapter.FillByDispToCompany1Field(Dataset.Additional_Data, row.Item(1).ToString, caddress1)

                    ElseIf caddress3 = Nothing Then

                        Additional_DataTableAdapter.FillByDispToCompany2Fields(Dataset.Additional_Data, row.Item(1).ToString, caddress1, caddress2)

                    Else

                        Additional_DataTableAdapter.FillByDispToCompany(Dataset.Additional_Data, row.Item(1).ToString, caddress1, caddress2, caddress3)

                    End If

                    If Dataset.Additional_Data.Rows.Count > 0 Then

                        For Each AdditionalDataRow As DataRow In Dataset.Additional_Data

                            lblStatus.Text = "Updating Dispatch To for Cal Ref " + AdditionalDataRow.Item("Cal_ref").ToString + "/" + AdditionalDataRow.Item("Inst_ID")
                            Me.Update()

                            ' This is the third pass, using the same key and arguments, written
                            ' through UpdateDispTo.
                            Additional_DataTableAdapter.UpdateDispTo(NewAcctNo, row.Item(1).ToString, caddress1, caddress2, caddress3, caddress4, AdditionalDataRow.Item("Cal_Ref"), AdditionalDataRow.Item("Inst_ID"))

                        Next

                    End If

                    ' The count rises only after every update for this contact has returned. A
                    ' contact whose processing throws midway is not counted, even though its
                    ' earlier writes remain.
                    TotalAcctNoGen += 1

                    ProgressBarCustomerAccount.Value += 1
                    Me.Update()

                End If

            Next

            Me.Cursor = Cursors.Default
            lblStatus.Text = "Customer Accounts Updated"
            ' Both bars are cleared so the form is ready for another run.
            ProgressBarCustomerAccount.Value = 0
            progressBarInstruments.Value = 0
            Me.Update()

            MsgBox("A total of " & TotalAcctNoGen.ToString & " account number(s) generated, " & TotalInstrumentsRelinked.ToString & " instrument(s) has\have also been re-linked")

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ' Only ex.Message and cname are shown, so the report names the customer being
            ' processed but not the step that failed.
            MsgBox("An Error occurred during customer " & cname & ". Please report the following error to Cyvonia :" + vbCrLf + ex.Message)
            ProgressBarCustomerAccount.Value = 0
            progressBarInstruments.Value = 0
            Me.Update()
        End Try

    End Sub

    ''' <summary>
    ''' The list holds 36 codes: 48 to 57 are the digits "0" to "9" and 65 to 90 are "A" to "Z".
    ''' Each of the four picks is uniform over all 36, giving strings such as "7QZ2".
    ''' </summary>
    Private Function GenerateRandomChars() As String

        Dim characterCodes As New List(Of Integer)

        For code As Integer = 48 To 57
            characterCodes.Add(code)
        Next
        For code As Integer = 65 To 90
            characterCodes.Add(code)
        Next

        Dim randomGenerator As New Random
        Dim randomChars As New Text.StringBuilder

        Dim index As Integer
        For i As Integer = 1 To 4
            ' The upper bound of Random.Next is exclusive, so index ranges from 0 to 35 and every
            ' list entry can be chosen.
            index = randomGenerator.Next(0, characterCodes.Count)
            randomChars.Append(Chr(characterCodes(index)))
        Next

        Return randomChars.ToString

    End Function

    ''' <summary>
    ''' This reads the first line of each of four files to build the connection string. All four
    ''' files are checked for existence.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Load the Database Connection Properties

        If System.IO.File.Exists("C:\ProCal\Programs\SQLServerAddress.dat") AndAlso System.IO.File.Exists("C:\ProCal\Programs\SQLUserName.dat") AndAlso
            System.IO.File.Exists("C:\ProCal\Programs\SQLPassword.dat") AndAlso System.IO.File.Exists("C:\ProCal\Programs\SQLDBName.dat") Then

            Dim SQLServerAddress As String
            Dim SQLUsername As String
            Dim SQLPassword As String
            Dim SQLDatabaseName As String

            ' The builder escapes and joins the four values into one connection string using SQL
            ' Server login credentials.
            Dim SimpleConnectionStringBuilder As New SqlConnectionStringBuilder()

            ' ReadLine returns Nothing for an empty file, so an empty file leaves the matching
            ' connection value unset.
            Dim FileStreamReader As StreamReader = My.Computer.FileSystem.OpenTextFileReader("C:\ProCal\Programs\SQLServerAddress.dat")
            SQLServerAddress = FileStreamReader.ReadLine
            FileStreamReader.Close()

            Dim SQLLoginNameReader As StreamReader = My.Computer.FileSystem.OpenTextFileReader("C:\ProCal\Programs\SQLUserName.dat")
            SQLUsername = SQLLoginNameReader.ReadLine
            SQLLoginNameReader.Close()

            Dim SQLPasswordReader As StreamReader = My.Computer.FileSystem.OpenTextFileReader("C:\ProCal\Programs\SQLPassword.dat")
            SQLPassword = SQLPasswordReader.ReadLine
            SQLPasswordReader.Close()

            Dim SQLDatabaseNameReader As StreamReader = My.Computer.FileSystem.OpenTextFileReader("C:\ProCal\Programs\SQLDBName.dat")
            SQLDatabaseName = SQLDatabaseNameReader.ReadLine
            SQLDatabaseNameReader.Close()

            ' The keywords "Data Source" and "Initial Catalog" set the same entries as the
            ' builder's DataSource and InitialCatalog properties.
            SimpleConnectionStringBuilder("Data Source") = SQLServerAddress
            SimpleConnectionStringBuilder("Initial Catalog") = SQLDatabaseName
            SimpleConnectionStringBuilder.Password = SQLPassword
            SimpleConnectionStringBuilder.UserID = SQLUsername

            ' The button handler reads this setting when it creates its SqlConnection. The table
            ' adapters are used afterwards in the same run.
            My.Settings("DatabaseConnection") = SimpleConnectionStringBuilder.ToString()

            lblDatabase.Text = "Database : " & SQLDatabaseName
            lblServer.Text = "Server : " & SQLServerAddress

            MsgBox("Connecting to " + SQLServerAddress + "\" + SQLDatabaseName + Chr(13) + "Version Number : 1.10 31st July 2018")

        Else

            MsgBox("Could not load server address from C:\ProCal\Programs. This utility will now close")
            ' The tool exits when any of the four files is missing, so the button handler never
            ' runs without a built connection string.
            Application.Exit()

        End If

    End Sub
End Class
