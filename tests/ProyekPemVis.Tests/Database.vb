Imports System.IO

' Starts the SQL Server replacement on a new database file made from src/Database1.sql, for all tests.
Public Class DatabaseFixture
    Implements IDisposable

    ''' <summary>
    ''' Found once, by walking up from the test binaries' folder; every other path is built from it.
    ''' </summary>
    Public Shared ReadOnly Root As String = FindRoot()
    Private ReadOnly server As Process
    ''' <summary>
    ''' The GUID gives each fixture its own temporary file, which Dispose deletes.
    ''' </summary>
    Private ReadOnly databaseFile As String = Path.Combine(Path.GetTempPath(), "ProyekPemVis-" & Guid.NewGuid().ToString("N") & ".db")

    Public Sub New()
        ' Uses the first SqlServer.dll built anywhere under the stub's bin folder.
        Dim stub As String = Directory.GetFiles(Path.Combine(Root, "stubs", "SqlServer", "bin"), "SqlServer.dll", SearchOption.AllDirectories)(0)
        ' Each path is quoted so that spaces survive; the stub gets the database file and then the
        ' script.
        Dim start As New ProcessStartInfo("dotnet", """" & stub & """ """ & databaseFile & """ """ & Path.Combine(Root, "src", "Database1.sql") & """")
        start.UseShellExecute = False
        start.RedirectStandardOutput = True
        server = Process.Start(start)
        ' ReadLine blocks until the stub writes its first line or ends its output; Nothing means
        ' the output ended without a line and is taken as a failed start.
        If server.StandardOutput.ReadLine() Is Nothing Then Throw New InvalidOperationException("The SQL Server replacement did not start; is port 1433 taken?")
    End Sub

    Private Shared Function FindRoot() As String
        Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
        While Not File.Exists(Path.Combine(folder, "src", "Database1.sql"))
            ' TrimEnd drops a trailing separator, so "C:\t\bin\" becomes "C:\t\bin" and
            ' GetDirectoryName gives the parent "C:\t".
            folder = Path.GetDirectoryName(folder.TrimEnd(Path.DirectorySeparatorChar))
        End While
        Return folder
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Kill()
        ' Waits for the process to exit before the file is deleted, because a running process may
        ' still hold the file open.
        server.WaitForExit()
        File.Delete(databaseFile)
    End Sub
End Class

''' <summary>
''' Test classes that name "database" share a single fixture, so the stub starts once for all of
''' them.
''' </summary>
<CollectionDefinition("database")>
Public Class DatabaseCollection
    Implements ICollectionFixture(Of DatabaseFixture)
End Class

' Each test starts from the script's data again, and reads the database on a connection of its own.
Public MustInherit Class DatabaseTest
    Protected Sub New()
        ' Drops the four tables and reruns the whole script in a single batch; the drops rely on
        ' the tables existing, which the fixture's start from the same script ensures.
        Execute("DROP TABLE MsUser; DROP TABLE MsSoldier; DROP TABLE TrSoldierAssignment; DROP TABLE Table1; " &
                File.ReadAllText(Path.Combine(DatabaseFixture.Root, "src", "Database1.sql")))
        ProyekPemVis.basepath = AppDomain.CurrentDomain.BaseDirectory
    End Sub

    Protected Shared Function Execute(ByVal sql As String) As Object
        ' Each call opens and closes its own connection with the application's connection string,
        ' so the data is the same as what the forms read.
        Using connection As New SqlConnection(ProyekPemVis.My.MySettings.Default.Database1ConnectionString)
            connection.Open()
            Return New SqlCommand(sql, connection).ExecuteScalar()
        End Using
    End Function

    ' Opens the shop's default instance for a player, as Sub Main does.
    Protected Shared Function OpenShop(ByVal player As String) As FormBuySoldier
        ProyekPemVis.userlogin = player
        ' My.Forms gives the default instance, so later calls return the same form while it is
        ' open.
        Dim shop As FormBuySoldier = ProyekPemVis.My.MyProject.Forms.FormBuySoldier
        shop.Show()
        Return shop
    End Function

    Protected Shared Function GridColumn(ByVal grid As DataGridView, ByVal column As String) As String()
        ' Skips the grid's new-row placeholder; the values come in display order.
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(row) Not row.IsNewRow).Select(Function(row) row.Cells(column).Value.ToString()).ToArray()
    End Function

    ' Runs action, and closes the message box that it shows from a timer; returns the box's text.
    Protected Shared Function MessageBoxTextOf(ByVal action As Action) As String
        Dim text As String = Nothing
        Using timer As New Timer()
            timer.Interval = 50
            ' The timer ticks only while a message loop pumps, and the modal box that action shows
            ' provides that loop.
            AddHandler timer.Tick, Sub()
                                       ' The forms are copied with ToArray first, because closing
                                       ' a box changes OpenForms.
                                       For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToArray()
                                           ' If several boxes are found, the text of the last one
                                           ' read is kept.
                                           text = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
                                           box.Close()
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        ' Returns Nothing if no box appeared before action returned.
        Return text
    End Function
End Class
