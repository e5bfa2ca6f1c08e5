Public Class GenerateAccountNumbersTests

    ' Shows Form1 on the stand-in's database and clicks "Generate Account Numbers", as a user does.
    Private Shared Function Generate() As List(Of String)
        Using Boxes As New MessageBoxCloser(), Form As New Form1()
            Form.Show()
            ' PerformClick raises Click only when the button can be selected, which is why the
            ' form is shown first; the handler runs to its end, boxes included, before
            ' PerformClick returns.
            Form.btnGenerateAcctNo.PerformClick()
            Return Boxes.Texts
        End Using
    End Function

    Private Shared Function Scalar(Server As StandInServer, Sql As String) As Object
        ' Gives the first column of the first row; a query with no rows throws here instead of
        ' giving Nothing.
        Return Server.Query(Sql).Rows(0)(0)
    End Function

    <Fact>
    Public Sub EachContactWithoutANumberGetsTheFirstFreeOneAndItsRecordsAreRelinked()
        Using Server As New StandInServer()
            Server.Execute("INSERT INTO Contacts (Account_No, Company_Name, Add1, Add2, Add3, Add4) VALUES " &
                           "(NULL, 'A.C.M.E. Ltd', 'Calibration Lab', 'Unit 4', 'North Road', 'Leeds'), " &
                           "('ACME0001', 'Acme Old Site', 'Depot', NULL, NULL, NULL), " &
                           "('', 'Acme Instruments', 'Stores', NULL, NULL, NULL), " &
                           "('BOLT0007', 'Bolt Co', 'Yard', NULL, NULL, NULL)")
            Server.Execute("INSERT INTO Instruments (Inst_ID, Cust_Acc_No, Cust_Name, Cust_Add1, Cust_Add2, Cust_Add3) VALUES " &
                           "('I1', 'OLD', 'A.C.M.E. Ltd', 'Calibration Lab', 'Unit 4', 'North Road'), " &
                           "('I2', NULL, 'Acme Instruments', 'Stores', NULL, NULL), " &
                           "('I3', 'ACME0001', 'Acme Old Site', 'Depot', NULL, NULL)")
            Server.Execute("INSERT INTO [Additional Data] (Cal_Ref, Inst_ID, Cert_Company_Name, Cert_Add1, Cert_Add2, Cert_Add3, " &
                           "RetBy_Company_Name, RetBy_Add1, RetBy_Add2, RetBy_Add3, DispTo_Company_Name, DispTo_Add1) VALUES " &
                           "(1, 'I1', 'A.C.M.E. Ltd', 'Calibration Lab', 'Unit 4', 'North Road', 'A.C.M.E. Ltd', 'Calibration Lab', 'Unit 4', 'North Road', 'Bolt Co', 'Yard'), " &
                           "(2, 'I2', 'Bolt Co', 'Yard', NULL, NULL, 'Bolt Co', 'Yard', NULL, NULL, 'Acme Instruments', 'Stores')")

            Dim Texts As List(Of String) = Generate()

            ' SQLite compares the names by code, and '.' comes before 'c', so the rows come as
            ' A.C.M.E. Ltd, Acme Instruments, Acme Old Site, Bolt Co.
            Dim Contacts As DataTable = Server.Query("SELECT Company_Name, Account_No, Last_Update_SQL FROM Contacts ORDER BY Company_Name")
            ' Both names give the letters ACME, and ACME0001 is already taken, so A.C.M.E. Ltd
            ' gets 0002 and Acme Instruments gets 0003, its empty Account_No counting as none.
            Assert.Equal({"A.C.M.E. Ltd", "ACME0002"}, {Contacts.Rows(0)(0), Contacts.Rows(0)(1)})
            Assert.Equal({"Acme Instruments", "ACME0003"}, {Contacts.Rows(1)(0), Contacts.Rows(1)(1)})
            Assert.Equal({"ACME0001", "BOLT0007"}, {Contacts.Rows(2)(1), Contacts.Rows(3)(1)})
            ' Only contacts that were given a number get the update time; Acme Old Site kept
            ' ACME0001 and its time stays null.
            Assert.InRange(CDate(Contacts.Rows(0)(2)), Date.Now.AddMinutes(-5), Date.Now)
            Assert.True(IsDBNull(Contacts.Rows(2)(2)))
            ' I1's old number OLD is replaced, and I2's null is filled; I3 already carried
            ' ACME0001 and keeps it, so 2 instruments count as relinked.
            Assert.Equal("ACME0002", Scalar(Server, "SELECT Cust_Acc_No FROM Instruments WHERE Inst_ID = 'I1'"))
            Assert.Equal("ACME0003", Scalar(Server, "SELECT Cust_Acc_No FROM Instruments WHERE Inst_ID = 'I2'"))
            Assert.Equal("ACME0001", Scalar(Server, "SELECT Cust_Acc_No FROM Instruments WHERE Inst_ID = 'I3'"))
            Dim First As DataRow = Server.Query("SELECT * FROM [Additional Data] WHERE Cal_Ref = 1").Rows(0)
            ' Record 1's Cert and RetBy parties match A.C.M.E. Ltd, so both take its number and
            ' the contact's fourth address line, Leeds; its DispTo party is Bolt Co, which was
            ' already numbered, so it stays empty.
            Assert.Equal({"ACME0002", "Leeds", "ACME0002", "Leeds"}, {First("Cert_Account_No"), First("Cert_Add4"), First("RetBy_Account_No"), First("RetBy_Add4")})
            Assert.True(IsDBNull(First("DispTo_Account_No")))
            Dim Second As DataRow = Server.Query("SELECT * FROM [Additional Data] WHERE Cal_Ref = 2").Rows(0)
            ' In record 2 the parties are the other way round: only DispTo names a newly numbered
            ' customer.
            Assert.Equal({"ACME0003", "Acme Instruments", "Stores"}, {Second("DispTo_Account_No"), Second("DispTo_Company_Name"), Second("DispTo_Add1")})
            Assert.True(IsDBNull(Second("Cert_Account_No")))

            ' The connection message, the backup's two strings, then the totals.
            Assert.Equal(4, Texts.Count)
            Assert.StartsWith("Backup of database Calibration.db written", Texts(1))
            ' The location text must name the one file that the backup left in the backup folder.
            Assert.Equal("Backup stored at " & Assert.Single(Server.BackupFiles()), Texts(2))
            Assert.Equal("A total of 2 account number(s) generated, 2 instrument(s) has\have also been re-linked", Texts(3))
        End Using
    End Sub

    ' The first empty field among Add1 to Add4 picks the contact's update and the instrument and Additional Data
    ' fills: each compares the company name and the address fields before that one, and no more. Instrument
    ' and record 1 of each customer match the query that fits; 2 would match only a wider or narrower one.
    <Fact>
    Public Sub TheFirstEmptyAddressFieldPicksTheQueries()
        Using Server As New StandInServer()
            Server.Execute("INSERT INTO Contacts (Company_Name, Add1, Add2, Add3, Add4) VALUES " &
                           "('Keel Ltd', NULL, 'B', 'C', 'D'), ('Lumen Ltd', 'A', '', 'C', 'D'), ('Mast Ltd', 'A', 'B', NULL, 'D'), ('Nord Ltd', 'A', 'B', 'C', NULL)")
            ' Lumen's first empty field is Add2, so only the name and Add1 count: L1 has A and is
            ' linked, while L2 has X and stays unlinked, even though its Add3 is C like the
            ' contact's.
            Dim Customers As String(,) = {{"K1", "Keel Ltd", "X", "X", "X"}, {"L1", "Lumen Ltd", "A", "X", "X"}, {"L2", "Lumen Ltd", "X", "", "C"},
                                          {"M1", "Mast Ltd", "A", "B", "X"}, {"M2", "Mast Ltd", "A", "X", ""}, {"N1", "Nord Ltd", "A", "B", "C"}, {"N2", "Nord Ltd", "A", "B", "X"}}
            For i As Integer = 0 To Customers.GetUpperBound(0)
                Dim Values As String = "'" & Customers(i, 0) & "', '" & Customers(i, 1) & "', '" & Customers(i, 2) & "', '" & Customers(i, 3) & "', '" & Customers(i, 4) & "'"
                Server.Execute("INSERT INTO Instruments (Inst_ID, Cust_Name, Cust_Add1, Cust_Add2, Cust_Add3) VALUES (" & Values & ")")
                Dim Parties As String() = {"Cert", "RetBy", "DispTo"}
                For p As Integer = 0 To 2
                    ' Cal_Ref is 10 * p + i, so the Cert records take 0 to 6, the RetBy records 10
                    ' to 16 and the DispTo records 20 to 26, and no key repeats; each record fills
                    ' the fields of one party only.
                    Server.Execute("INSERT INTO [Additional Data] (Cal_Ref, Inst_ID, " & Parties(p) & "_Company_Name, " & Parties(p) & "_Add1, " & Parties(p) & "_Add2, " & Parties(p) & "_Add3) " &
                                   "VALUES (" & 10 * p + i & ", " & Values & ")")
                Next
            Next

            Dim Texts As List(Of String) = Generate()

            Assert.Equal("A total of 4 account number(s) generated, 4 instrument(s) has\have also been re-linked", Texts.Last())
            Dim Contacts As DataTable = Server.Query("SELECT Account_No FROM Contacts ORDER BY Company_Name")
            Assert.Equal({"KEEL0001", "LUME0001", "MAST0001", "NORD0001"}, Contacts.Rows.Cast(Of DataRow).Select(Function(Row) Row(0)))
            Dim Instruments As DataTable = Server.Query("SELECT Inst_ID, Cust_Acc_No FROM Instruments WHERE Cust_Acc_No IS NOT NULL ORDER BY Inst_ID")
            Assert.Equal({"K1 KEEL0001", "L1 LUME0001", "M1 MAST0001", "N1 NORD0001"}, Instruments.Rows.Cast(Of DataRow).Select(Function(Row) Row(0) & " " & Row(1)))
            Dim Records As DataTable = Server.Query("SELECT Inst_ID, Cert_Account_No, RetBy_Account_No, DispTo_Account_No FROM [Additional Data] " &
                                                    "WHERE COALESCE(Cert_Account_No, RetBy_Account_No, DispTo_Account_No) IS NOT NULL ORDER BY Inst_ID")
            ' For each record, one of the three account columns holds the number, and VB's & turns
            ' the two DBNull ones into empty text, so each of K1, L1, M1 and N1 shows up once for
            ' each party.
            Assert.Equal({"K1 KEEL0001", "K1 KEEL0001", "K1 KEEL0001", "L1 LUME0001", "L1 LUME0001", "L1 LUME0001", "M1 MAST0001", "M1 MAST0001", "M1 MAST0001", "N1 NORD0001", "N1 NORD0001", "N1 NORD0001"},
                         Records.Rows.Cast(Of DataRow).Select(Function(Row) Row(0) & " " & Row(1) & Row(2) & Row(3)))
        End Using
    End Sub

    <Fact>
    Public Sub AFailedBackupIsReportedAndTheRunGoesOn()
        Using Server As New StandInServer(WithBackupFolder:=False)
            Server.Execute("INSERT INTO Contacts (Company_Name, Add1) VALUES ('Orbit Ltd', 'Quay')")

            Dim Texts As List(Of String) = Generate()

            Assert.Equal("Server backup failed - continue", Texts(1))
            Assert.Equal("A total of 1 account number(s) generated, 0 instrument(s) has\have also been re-linked", Texts(2))
            ' Orbit Ltd gives the letters ORBI, and with no other ORBI number in use it takes
            ' 0001.
            Assert.Equal("ORBI0001", Scalar(Server, "SELECT Account_No FROM Contacts"))
        End Using
    End Sub

    <Fact>
    Public Sub AnErrorNamesTheCustomerInProgress()
        Using Server As New StandInServer()
            Server.Execute("INSERT INTO Contacts (Company_Name, Add1) VALUES ('Pike Ltd', 'Wharf'), ('Quill Ltd', 'Lane')")
            ' A record without its Cal_Ref can't be given to the update that it keys.
            Server.Execute("INSERT INTO [Additional Data] (Cal_Ref, Inst_ID, Cert_Company_Name, Cert_Add1) VALUES (NULL, 'P1', 'Pike Ltd', 'Wharf')")

            Dim Texts As List(Of String) = Generate()

            Assert.StartsWith("An Error occurred during customer Pike Ltd. ", Texts.Last())
            ' Pike's number stays written although the record update failed, while the run stops
            ' at the error, so Quill Ltd gets no number.
            Assert.Equal("PIKE0001", Scalar(Server, "SELECT Account_No FROM Contacts WHERE Company_Name = 'Pike Ltd'"))
            Assert.True(IsDBNull(Scalar(Server, "SELECT Account_No FROM Contacts WHERE Company_Name = 'Quill Ltd'")))
        End Using
    End Sub

End Class
