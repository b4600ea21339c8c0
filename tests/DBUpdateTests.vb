''' <summary>
''' The DB update (DBUpdate_Click, Form1.ToolButtons.vb) against the data-server stand-in stubs/DataServer,
''' which the program reaches through http_proxy.
''' </summary>
Public Class DBUpdateTests
    Implements IClassFixture(Of DataServerFixture)

    Private ReadOnly Server As DataServerFixture

    Public Sub New(server As DataServerFixture)
        Me.Server = server
    End Sub

    ''' <summary>Shows the tab of the update button, as a user would before pressing it.</summary>
    Private Shared Sub ClickUpdate(f As CGCalc.Form1)
        Dim c As Control = f.DBUpdate
        Do While c.Parent IsNot Nothing
            If TypeOf c Is TabPage Then CType(c.Parent, TabControl).SelectedTab = CType(c, TabPage)
            c = c.Parent
        Loop
        f.DBUpdate.PerformClick()
    End Sub

    <Fact>
    Public Sub DBUpdateKeepsTheTablesWithoutANewerServerDate()
        Using h As New FormHost()
            FormHost.Run(Sub()
                             Dim f = h.Form
                             Dim before = f.DBTime.Text
                             ' No date file on the server: the error is reported and nothing changes.
                             File.Delete(Server.Served("CGCDate.txt"))
                             ClickUpdate(f)
                             Assert.StartsWith("エラー:データダウンロードエラー 01", h.Dialogs.Last())
                             Assert.Equal("データ更新", f.DBUpdate.Text)
                             ' A date older than the one the program holds (2017/09/08 21:20).
                             File.WriteAllText(Server.Served("CGCDate.txt"), "2017/01/01 12:00:00")
                             ClickUpdate(f)
                             Assert.Equal("データベース更新:新規データはありませんでした。", h.Dialogs.Last())
                             Assert.Equal("更新なし", f.DBUpdate.Text)
                             Assert.Equal(before, f.DBTime.Text)
                             Assert.Null(f.IdolDBDataSet.IdolList.FindBySearchName("R[新しい朝]白石なな"))
                         End Sub)
            Assert.Equal(2, h.Dialogs.Count)
        End Using
    End Sub

    <Fact>
    Public Sub DBUpdateRefillsTheTablesFromANewerServerFile()
        Using h As New FormHost()
            FormHost.Run(Sub()
                             Dim f = h.Form
                             ' The user's count is saved before the download and merged into the new tables.
                             f.IdolDBDataSet.IdolList.FindBySearchName("N氷室れいな").IdolNum = 7
                             File.WriteAllText(Server.Served("CGCDate.txt"), "2030/01/01 12:00:00")
                             ClickUpdate(f)
                             Assert.StartsWith("データベース更新:データベースを更新しました", h.Dialogs.Last())
                             Assert.Equal("更新完了", f.DBUpdate.Text)
                             Assert.Equal(CDate("2030/01/01 12:00:00").ToShortDateString(), f.DBTime.Text)
                             Assert.NotNull(f.IdolDBDataSet.IdolList.FindBySearchName("R[新しい朝]白石なな"))
                             Assert.NotNull(f.IdolDBDataSet.MusicList.FindByMusicTitle("あたらしいポストカード"))
                             Assert.Equal(1480D, f.IdolDBDataSet.IdolList.FindBySearchName("N氷室れいな").Vo)
                             Assert.Equal(7D, f.IdolDBDataSet.IdolList.FindBySearchName("N氷室れいな").IdolNum)
                         End Sub)
            Assert.Equal(New FileInfo(Server.Served("IdolDB.accdb")).Length, New FileInfo(Path.Combine(h.Folder, "IdolDB.accdb")).Length)
        End Using
    End Sub

End Class

''' <summary>
''' Runs stubs/DataServer on a free port over a folder that serves IdolDB.accdb (the shipped data
''' with one more card, R[新しい朝]白石なな, one more song and a higher Vo for N氷室れいな), and
''' points http_proxy at it. Mono reads http_proxy once, at the first web request of the process,
''' so all the tests share this one server.
''' </summary>
Public Class DataServerFixture
    Implements IDisposable

    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "cgcalc-served-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly Server As Process
    Private ReadOnly OldProxy As String = Environment.GetEnvironmentVariable("http_proxy")

    Public Sub New()
        Dim here = Path.GetDirectoryName(GetType(DataServerFixture).Assembly.Location)
        Dim exe = Path.GetFullPath(Path.Combine(here, "..", "..", "..", "..", "stubs", "DataServer", "bin", "Debug", "net48", "DataServer.exe"))
        If Not File.Exists(exe) Then Throw New FileNotFoundException("Build it: dotnet build stubs/DataServer/DataServer.vbproj", exe)
        Directory.CreateDirectory(Folder)
        Dim sql = File.ReadAllLines(Path.Combine(here, "IdolDB.sql")).ToList()
        Dim i = sql.FindIndex(Function(l) l.Contains("('R[ひだまりの窓辺]白石なな'"))
        sql.Insert(i + 1, sql(i).Replace("R[ひだまりの窓辺]", "R[新しい朝]"))
        i = sql.FindIndex(Function(l) l.Contains("'きらめきポストカード'"))
        sql.Insert(i + 1, sql(i).Replace("きらめき", "あたらしい"))
        i = sql.FindIndex(Function(l) l.Contains("('N氷室れいな'"))
        sql(i) = sql(i).Replace("1380, 1520", "1480, 1520")
        File.WriteAllLines(Served("IdolDB.sql"), sql)
        FormHost.MakeDatabase(Served("IdolDB.sql"), Served("IdolDB.accdb"))

        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        Dim port = CType(listener.LocalEndpoint, Net.IPEndPoint).Port
        listener.Stop()
        Server = Process.Start(New ProcessStartInfo("mono", """" & exe & """ """ & Folder & """ " & port) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' The server prints its first line once it listens.
        If Not If(Server.StandardOutput.ReadLine(), "").StartsWith("Serving") Then Throw New InvalidOperationException("DataServer did not start")
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & port)
    End Sub

    Public Function Served(name As String) As String
        Return Path.Combine(Folder, name)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.SetEnvironmentVariable("http_proxy", OldProxy)
        Server.Kill()
        Server.WaitForExit()
        Directory.Delete(Folder, True)
    End Sub
End Class
