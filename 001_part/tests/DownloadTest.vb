''' <summary>开奖数据下载 and 在线升级 against the stand-in of the maker's site (stubs/webserver), reached through http_proxy.</summary>
Public Class DownloadTest
    ''' <summary>
    ''' xUnit creates a new instance for each test, so every test gets its own temporary folder, and
    ''' each test deletes that folder at its end.
    ''' </summary>
    Private ReadOnly site As String = IO.Path.Combine(IO.Path.GetTempPath(), "lotto-site-" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' Serve sets this; StopServing reads it, so only tests that called Serve call StopServing.
    ''' </summary>
    Private server As Process

    ''' <summary>Starts the stand-in on a free loopback port, serving the folder site, and points http_proxy at it.</summary>
    Private Sub Serve()
        ' The download and upgrade files are written under dltsoft, so that folder must exist
        ' before the server starts serving site.
        IO.Directory.CreateDirectory(IO.Path.Combine(site, "dltsoft"))
        ' Port 0 lets the system pick a free loopback port; the listener is stopped again so the
        ' Python server can bind the same port.
        Dim free As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        free.Start()
        Dim port = CType(free.LocalEndpoint, Net.IPEndPoint).Port
        free.Stop()
        ' Runs server.py from the output folder with the port and the served folder as arguments;
        ' the quotes keep paths with spaces intact.
        server = Process.Start(New ProcessStartInfo("python3", """" & IO.Path.Combine(Application.StartupPath, "server.py") & """ " & port & " """ & site & """") With {.UseShellExecute = False, .RedirectStandardError = True})
        ' Tries to connect up to 100 times, 50 ms apart, for about five seconds; if no connection
        ' succeeds the loop ends quietly and the later requests fail instead.
        For i = 1 To 100
            Try
                Using c As New Net.Sockets.TcpClient("127.0.0.1", port)
                End Using
                Exit For
            Catch
                Threading.Thread.Sleep(50)
            End Try
        Next
        ' Routing requests through the proxy sends whatever host the program asks for to the local
        ' port.
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & port)
        ' Mono reads http_proxy once, at the first request of the process; read it again.
        Net.WebRequest.DefaultWebProxy = Net.WebRequest.GetSystemWebProxy()
    End Sub

    Private Sub StopServing(ByVal main As redblue)
        main.Close()
        ' A test may already have killed the server, and calling Kill on a process that has exited
        ' throws.
        If Not server.HasExited Then server.Kill()
        ' The proxy is cleared and the default proxy rebuilt, so later tests in the same process
        ' do not go through a dead port.
        Environment.SetEnvironmentVariable("http_proxy", Nothing)
        Net.WebRequest.DefaultWebProxy = Net.WebRequest.GetSystemWebProxy()
        IO.Directory.Delete(site, True)
    End Sub

    <Fact>
    Public Sub DownloadReplacesTheDatabaseWithTheServedOne()
        Dim main = OpenMain()
        Serve()
        Try
            ' No daletou.zip served yet (404): the download reports the failure and closes its window.
            Answer(Reply(DialogResult.OK))
            ' With no zip served the request gets a 404, and the download shows the error message
            ' that the queued OK closes; no progress window may be left open.
            main.ToolStripButton_开奖数据下载.PerformClick()
            Assert.Contains("下载数据过程中出错", Messages.Last())
            Assert.Empty(Application.OpenForms.OfType(Of progress)())

            ' The served daletou.zip holds the program's database with one draw that the local one lacks.
            Dim zipped = IO.Path.Combine(site, "mdb")
            IO.Directory.CreateDirectory(zipped)
            ' The draw is put into the live database only so that the copied daletou.mdb carries
            ' it.
            Sql("delete from skj; insert into skj(sqh, redballkj, blueballkj) values('2009050', '02 11 17 28 33', '03 09')")
            IO.File.Copy(IO.Path.Combine(Application.StartupPath, "data", "daletou.mdb"), IO.Path.Combine(zipped, "daletou.mdb"))
            ' skj is emptied again, so the draw can reach the local database only through the
            ' download.
            Sql("delete from skj")
            ' Zips the mdb folder into the file the server hands out for the download.
            Call New zipUnzip.ZipFileManager(zipped, IO.Path.Combine(site, "dltsoft", "daletou.zip")).CompressFolder(False)

            Answer(Reply(DialogResult.OK))
            main.ToolStripButton_开奖数据下载.PerformClick()
            Assert.Contains("下载成功", Messages.Last())
            ' kjhm_new reads the newest draw, so seeing the 2009050 numbers shows the downloaded
            ' database replaced the local one.
            Assert.Equal({"02", "11", "17", "28", "33"}, New Class_kjhm_yilou().kjhm_new())

            ' A daletou.zip that is no zip, shorter than the last one: the download reports the failure, and the database stays and is still read.
            IO.File.WriteAllText(IO.Path.Combine(site, "dltsoft", "daletou.zip"), "no zip")
            Answer(Reply(DialogResult.OK))
            main.ToolStripButton_开奖数据下载.PerformClick()
            Assert.Contains("下载数据过程中出错", Messages.Last())
            Assert.Equal({"02", "11", "17", "28", "33"}, New Class_kjhm_yilou().kjhm_new())

            ' No server: the download reports the failure and the database stays.
            server.Kill() : server.WaitForExit()
            ' With the server dead the connection is refused instead of answered with 404, a
            ' second failure path that must give the same message.
            Answer(Reply(DialogResult.OK))
            main.ToolStripButton_开奖数据下载.PerformClick()
            Assert.Contains("下载数据过程中出错", Messages.Last())
            Assert.Equal({"02", "11", "17", "28", "33"}, New Class_kjhm_yilou().kjhm_new())
        Finally
            StopServing(main)
        End Try
    End Sub

    <Fact>
    Public Sub CompressFolderCountsTheFilesOfEverySubfolder()
        Dim folder = IO.Path.Combine(site, "in"), unzipped = IO.Path.Combine(site, "out")
        Dim files = {"a.txt", "b.bin", IO.Path.Combine("sub", "c.txt"), IO.Path.Combine("sub", "deep", "d.txt")}
        IO.Directory.CreateDirectory(IO.Path.Combine(folder, "sub", "deep"))
        IO.Directory.CreateDirectory(unzipped)
        Try
            For Each f In files
                IO.File.WriteAllText(IO.Path.Combine(folder, f), f)
            Next
            Dim zip = IO.Path.Combine(site, "files.zip")
            ' Four files lie across three folder levels, and the count is of files only, so sub
            ' and deep add nothing to it.
            Assert.Equal(4, New zipUnzip.ZipFileManager(folder, zip).CompressFolder(True))
            Call New zipUnzip.ZipFileManager(unzipped, zip).DeCompressFile(unzipped)
            For Each f In files
                ' Each file holds its own relative path, so a match shows the entry was extracted
                ' at the same relative place.
                Assert.Equal(f, IO.File.ReadAllText(IO.Path.Combine(unzipped, f)))
            Next
        Finally
            IO.Directory.Delete(site, True)
        End Try
    End Sub

    <Fact>
    Public Sub CompressFolderNamesEachEntryByItsPathInTheFolder()
        Dim folder = IO.Path.Combine(site, "in"), unzipped = IO.Path.Combine(site, "out"), zip = IO.Path.Combine(site, "files.zip")
        IO.Directory.CreateDirectory(IO.Path.Combine(folder, "sub"))
        Try
            IO.File.WriteAllText(IO.Path.Combine(folder, "a.txt"), "a")
            IO.File.WriteAllText(IO.Path.Combine(folder, "sub", "b.txt"), "b")
            ' The folder given with a trailing separator, as the program gives its data folder.
            For Each given In {folder & IO.Path.DirectorySeparatorChar, folder & "\"}
                Assert.Equal(2, New zipUnzip.ZipFileManager(given, zip).CompressFolder(True))
                Call New zipUnzip.ZipFileManager(unzipped, zip).DeCompressFile(unzipped)
                Assert.Equal("a", IO.File.ReadAllText(IO.Path.Combine(unzipped, "a.txt")))
                Assert.Equal("b", IO.File.ReadAllText(IO.Path.Combine(unzipped, "sub", "b.txt")))
                ' Removed so the next pass cannot succeed on files left by the previous one.
                IO.Directory.Delete(unzipped, True)
            Next
            ' The folder setting naming a single file: the entry is that file's name.
            Assert.Equal(1, New zipUnzip.ZipFileManager(IO.Path.Combine(folder, "sub", "b.txt"), zip).CompressFolder(False))
            Call New zipUnzip.ZipFileManager(unzipped, zip).DeCompressFile(unzipped)
            Assert.Equal("b", IO.File.ReadAllText(IO.Path.Combine(unzipped, "b.txt")))

            ' A file that cannot be read is reported, not left out of the zip.
            Using IO.File.Open(IO.Path.Combine(folder, "a.txt"), IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.None)
                Assert.ThrowsAny(Of IO.IOException)(Function() New zipUnzip.ZipFileManager(folder, zip).CompressFolder(True))
            End Using
        Finally
            IO.Directory.Delete(site, True)
        End Try
    End Sub

    <Fact>
    Public Sub DeCompressFileWritesEachEntryInsideTheTargetFolderOnly()
        Dim unzipped = IO.Path.Combine(site, "out"), zip = IO.Path.Combine(site, "files.zip")
        IO.Directory.CreateDirectory(site)
        Try
            Using z As New ICSharpCode.SharpZipLib.Zip.ZipOutputStream(IO.File.Create(zip))
                ' The first name climbs out of the target with ../; only y.txt may be written, and
                ' nothing may appear in site, the parent of out.
                For Each name In {"../x.txt", "y.txt"}
                    z.PutNextEntry(New ICSharpCode.SharpZipLib.Zip.ZipEntry(name))
                    ' Each entry holds the single byte 65, which reads back as "A".
                    z.Write({65}, 0, 1)
                Next
            End Using
            Call New zipUnzip.ZipFileManager(unzipped, zip).DeCompressFile(unzipped)
            Assert.Equal("A", IO.File.ReadAllText(IO.Path.Combine(unzipped, "y.txt")))
            Assert.False(IO.File.Exists(IO.Path.Combine(site, "x.txt")))
        Finally
            IO.Directory.Delete(site, True)
        End Try
    End Sub

    <Fact>
    Public Sub UpgradeCheckTellsANewerVersionFromAnEqualOneAndReportsAFailedDownload()
        Dim main = OpenMain()
        Serve()
        Try
            Dim served = IO.Path.Combine(site, "dltsoft", "update.xml")
            ' A served version of 1.02 must count as newer, so the check asks whether to upgrade,
            ' and the queued No declines.
            IO.File.WriteAllText(served, "<?xml version=""1.0"" encoding=""utf-8""?><update><版本>1.02</版本></update>")
            Answer(Reply(DialogResult.No))
            main.ToolStripButton_在线升级.PerformClick()
            Assert.Contains("是否升级", Messages(0))

            ' Serving the program's own update.xml gives an equal version, which must not count as
            ' newer.
            IO.File.Copy(IO.Path.Combine(Application.StartupPath, "update.xml"), served, True)
            Answer(Reply(DialogResult.OK))
            main.ToolStripButton_在线升级.PerformClick()
            Assert.Contains("不需要升级", Messages(1))

            IO.File.Delete(served)   ' the server answers 404
            Answer(Reply(DialogResult.OK))
            main.ToolStripButton_在线升级.PerformClick()
            Assert.Contains("获取升级信息失败", Messages(2))
            ' One message per click and no more, so declining the upgrade showed nothing further.
            Assert.Equal(3, Messages.Count)
        Finally
            StopServing(main)
        End Try
    End Sub

    <Fact>
    Public Sub UpdateTimerAsksToUpgradeOnlyWhenTheSiteOffersANewerVersion()
        Dim main = OpenMain()
        Serve()
        Try
            Dim tick = Sub()
                           ' Starts the timer at 50 ms and pumps the message loop until the timer
                           ' is no longer enabled; the loop ends only if the tick handler stops
                           ' the timer.
                           main.Timer_update.Interval = 50 : main.Timer_update.Start()
                           While main.Timer_update.Enabled
                               Application.DoEvents()
                           End While
                       End Sub
            ' One answer for both ticks: with no site reachable the timer asks nothing, and the answer is left for the newer version.
            Answer(Reply(DialogResult.No))
            ' With the server dead, the first tick's request fails; it must show nothing and leave
            ' the queued No unused.
            server.Kill() : server.WaitForExit()
            tick()
            Assert.Empty(Messages)
            ' A new server starts on a new port and http_proxy is updated to match; site still
            ' exists, so the write below succeeds.
            Serve()
            IO.File.WriteAllText(IO.Path.Combine(site, "dltsoft", "update.xml"), "<?xml version=""1.0"" encoding=""utf-8""?><update><版本>1.02</版本></update>")
            tick()
            ' Single shows that the second tick asked exactly once and that the first tick added
            ' no message.
            Assert.Contains("是否升级", Messages.Single())
        Finally
            StopServing(main)
        End Try
    End Sub

    <Fact>
    Public Sub ConfigReadsTheValueOfTheNodeWhoseKeyIsAsked()
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".xml")
        ' There are two root nodes with different keys, and getting the second value back shows
        ' the key is matched rather than the first node being taken.
        IO.File.WriteAllText(file, "<update><root key=""版本"" value=""1.01"" /><root key=""网址"" value=""www.lotto-soft.example"" /></update>")
        Try
            Assert.Equal("www.lotto-soft.example", New other().ReadConfig(file, "root", "网址"))
        Finally
            IO.File.Delete(file)
        End Try
    End Sub
End Class
