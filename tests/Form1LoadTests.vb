Imports System.Data.SqlClient

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The tests of this assembly don't run in parallel, because each one changes the process's current
''' directory and reads the shared application settings.
''' </summary>
Public Class Form1LoadTests

    <Fact>
    Public Sub LoadBuildsTheConnectionFromTheFourFilesAndShowsServerAndDatabase()
        Using Files As New ConnectionFiles("127.0.0.1,14330", "cal_user", "s3cret", "Calibration"), Boxes As New MessageBoxCloser(), Form As New Form1()
            Form.Show()

            ' The settings' connection string must now hold the four values that the files gave.
            Dim Connection As New SqlConnectionStringBuilder(Global.CustomerAccountFixUtility.My.MySettings.Default.DatabaseConnection)
            Assert.Equal("127.0.0.1,14330", Connection.DataSource)
            Assert.Equal("Calibration", Connection.InitialCatalog)
            Assert.Equal("cal_user", Connection.UserID)
            Assert.Equal("s3cret", Connection.Password)
            Assert.Equal("Server : 127.0.0.1,14330", Form.lblServer.Text)
            Assert.Equal("Database : Calibration", Form.lblDatabase.Text)
            ' Exactly one message box may appear, and it must be the connection notice.
            Assert.StartsWith("Connecting to 127.0.0.1,14330\Calibration", Assert.Single(Boxes.Texts))
            Assert.True(Form.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub LoadWithoutTheServerAddressFileSaysSoAndCloses()
        Using Files As New ConnectionFiles(Nothing, "cal_user", "s3cret", "Calibration"), Boxes As New MessageBoxCloser(), Form As New Form1()
            ' The program runs its main form this way; Application.Run returns only when the program ends.
            Application.Run(Form)

            ' With no server address file, the load shows only this message and closes the form,
            ' which lets Application.Run return.
            Assert.Equal("Could not load server address from C:\ProCal\Programs. This utility will now close", Assert.Single(Boxes.Texts))
        End Using
    End Sub

End Class
