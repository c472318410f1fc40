Imports System.Net.Mail
Imports netDumbster.smtp

''' <summary>
''' Each test gets its own temporary folder and Reporting.xml; the constructor points
''' conFile_Reporting at that file and Dispose restores the old path.
''' </summary>
Public Class ExportTests
    Implements IDisposable

    ''' <summary>
    ''' MySettings.Default is one shared instance, so the path set here is what the code under test
    ''' reads; the assembly disables test parallelization because of this shared state.
    ''' </summary>
    Private ReadOnly Settings As SUPPLYWATCH.My.MySettings = SUPPLYWATCH.My.MySettings.Default
    ''' <summary>
    ''' The folder is named by a new GUID, so files from one test never meet another's; nothing
    ''' deletes it.
    ''' </summary>
    Private ReadOnly Folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())).FullName
    Private ReadOnly ReportingFile As String = Path.Combine(Folder, "Reporting.xml")
    ''' <summary>
    ''' The old path is read at field initialisation, before the constructor overwrites the setting,
    ''' so Dispose can put it back.
    ''' </summary>
    Private ReadOnly OriginalReportingFile As String = Settings.conFile_Reporting

    ''' <summary>
    ''' This second profile is never edited; the tests compare its OuterXml to prove that saving
    ''' Toner leaves other entries exactly as they were.
    ''' </summary>
    Private Const Geraete As String = "<Profil profilname=""Geraete"" sqlanweisung=""SELECT 2"" days=""1"" format=""xlsx"" path=""/data"" email=""False"" emailto="""" emailBetreff="""" emailBody="""" emailfrom="""" emailabsender="""" emailsmtp="""" emailuser="""" emailPW="""" emailbest="""" lastExport="""" />"

    Public Sub New()
        ' Passing an empty lastExport attribute gives the Toner entry every attribute; the
        ' incomplete-profile test rewrites the file without it.
        WriteReporting("lastExport=""""")
        Settings("conFile_Reporting") = ReportingFile
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Settings("conFile_Reporting") = OriginalReportingFile
    End Sub

    Private Sub WriteReporting(lastExport As String)
        ' The lastExport text is inserted raw into the Toner element, so an empty string drops the
        ' attribute altogether.
        File.WriteAllText(ReportingFile, "<Settings><Profile><Profil profilname=""Toner"" sqlanweisung=""SELECT 1"" days=""7"" format=""csv"" path=""/tmp"" email=""True"" emailto=""a@example.com"" emailBetreff=""Toner"" emailBody=""Liste"" emailfrom=""b@example.com"" emailabsender=""SW"" emailsmtp=""localhost"" emailuser=""u"" emailPW=""p"" emailbest=""c@example.com"" " & lastExport & " />" & Geraete & "</Profile></Settings>")
    End Sub

    Private Shared Function Toner() As ClassBWProfilExport
        ' The values mirror the Toner element that WriteReporting writes, so a fresh object starts
        ' out counted as saved.
        Return New ClassBWProfilExport("Toner", "SELECT 1", "7", "csv", "/tmp", True, "a@example.com", "Toner", "Liste", "b@example.com", "SW", "localhost", "u", "p", "c@example.com", "")
    End Function

    Private Function Profile(name As String) As Xml.XmlElement
        Dim document As New Xml.XmlDocument
        document.Load(ReportingFile)
        ' SingleOrDefault returns Nothing when no profile has the name, which proves a rename
        ' removed the old entry, and throws if two entries share it.
        Return document.SelectNodes("//Settings/Profile/Profil").Cast(Of Xml.XmlElement).SingleOrDefault(Function(p) p.GetAttribute("profilname") = name)
    End Function

    <Fact>
    Public Sub ProfileSaveWritesTheChangedProfileOnly()
        Dim profil = Toner()
        Assert.True(profil.IsSaved)
        profil.Days = "14"
        profil.Format = "xlsx"
        ' Changing any property clears IsSaved and sets HasChanges until the next successful Save.
        Assert.False(profil.IsSaved)
        Assert.True(profil.HasChanges)
        Assert.True(profil.Save(False))
        Assert.True(profil.IsSaved)
        Assert.False(profil.HasChanges)
        Assert.Equal("14", Profile("Toner").GetAttribute("days"))

        ' After the rename, Save replaces the entry under the old name: the file no longer holds
        ' "Toner", and "Toner neu" keeps the saved days and email values.
        profil.Profilname = "Toner neu"
        Assert.True(profil.Save(False))
        Assert.Null(Profile("Toner"))
        Assert.Equal({"14", "True"}, {Profile("Toner neu").GetAttribute("days"), Profile("Toner neu").GetAttribute("email")})
        Assert.Equal(Geraete, Profile("Geraete").OuterXml)

        profil.Days = "30"
        ' SetBackToOriginal restores the last saved values, 14 and xlsx, not the constructor's 7
        ' and csv; it clears HasChanges yet leaves IsSaved False.
        profil.SetBackToOriginal()
        Assert.Equal({"14", "xlsx"}, {profil.Days, profil.Format})
        Assert.False(profil.HasChanges)
        Assert.False(profil.IsSaved)
    End Sub

    <Fact>
    Public Sub ProfileSaveRefusesUnknownUnnamedAndIncompleteProfiles()
        Dim unknown = Toner()
        ' An OriginalProfilname missing from the file makes Save return False.
        unknown.OriginalProfilname = "Fehlt"
        unknown.Days = "14"
        Assert.False(unknown.Save(False))
        Dim unnamed = Toner()
        unnamed.Profilname = Nothing
        ' A profile whose name is Nothing is refused too, and neither refusal touches the file:
        ' days stays 7.
        Assert.False(unnamed.Save(False))
        Assert.Equal("7", Profile("Toner").GetAttribute("days"))

        ' Without the lastExport attribute the file's Toner entry is incomplete; Save then shows
        ' an error box, returns False and leaves the file byte for byte unchanged.
        WriteReporting("")
        Dim before = File.ReadAllText(ReportingFile)
        Dim incomplete = Toner()
        incomplete.Days = "14"
        ' The catcher closes the modal error box, which would otherwise block the test, and
        ' records its caption.
        Using boxes As New MessageBoxCatcher
            Assert.False(incomplete.Save(False))
            Assert.Equal({"Fehler beim Speichern eines Profils"}, boxes.Captions)
        End Using
        Assert.Equal(before, File.ReadAllText(ReportingFile))
    End Sub

    <Fact>
    Public Sub EmailSendsOneMessageWithEverythingSet()
        Dim attachment = Path.Combine(Folder, "Toner.csv")
        File.WriteAllText(attachment, "Drucker;Toner")
        Dim mail As New ClassBWExportEmail
        mail.Absender("sw@example.com", "Supplywatch")
        mail.Empfänger("anna@example.com", "Anna")
        ' WeitereEmpfänger takes a comma-separated list and returns it joined with "; "; the
        ' addresses arrive as CC recipients, as checked below.
        Assert.Equal("c1@example.com; c2@example.com", mail.WeitereEmpfänger("c1@example.com,c2@example.com"))
        ' MailPriority.High reaches the server as X-Priority 1.
        mail.Nachricht_Einstellungen(True, MailPriority.High)
        mail.Anlage(attachment)
        ' netDumbster reads every attachment's ContentId, which Mono leaves Nothing.
        mail.Nachricht("Tonerliste", "<b>Liste</b>").Attachments(0).ContentId = "liste"
        ' The fake SMTP server binds port 25 on this machine, which is where the send to host
        ' localhost arrives; binding that port may need extra rights.
        Using server = SimpleSmtpServer.Start(25)
            Assert.True(mail.Senden_MitAuthenzierung("konto", "geheim", "localhost"))
            ' Single also asserts that exactly one message arrived.
            Dim received = server.ReceivedEmail.Single()
            Assert.Equal("sw@example.com", received.FromAddress.Address)
            Assert.Equal({"anna@example.com"}, received.ToAddresses.Select(Function(a) a.Address))
            Assert.Equal({"c1@example.com", "c2@example.com"}, received.CcAddresses.Select(Function(a) a.Address))
            Assert.Equal("Tonerliste", received.Subject)
            Assert.Equal("1", received.XPriority)
            Assert.Contains("text/html", received.Data)
            Assert.Contains(received.MessageParts, Function(p) p.BodyData.Contains("<b>Liste</b>"))
            ' The attachment part is found by its file name in the part headers, and its body must
            ' equal the file's text.
            Assert.Contains(received.MessageParts, Function(p) p.HeaderData.Contains("Toner.csv") AndAlso p.BodyData = "Drucker;Toner")
        End Using
    End Sub

    <Fact>
    Public Sub EmailToUnreachableHostFailsIntoTheLog()
        ' With a folder and prefix the log is written into the temporary folder, in files that
        ' start with that prefix.
        ClassLoggerSW.Init(Folder, "Mail_")
        Dim mail As New ClassBWExportEmail
        mail.Absender("sw@example.com", "Supplywatch")
        mail.Empfänger("anna@example.com", "Anna")
        ' No server listens in this test, so the send fails; the method returns False and logs the
        ' failure instead of throwing.
        Assert.False(mail.Senden_MitAuthenzierung("konto", "geheim", "localhost"))
        ' Directory.GetFiles must find exactly one Mail_ file, or Single throws.
        Assert.Contains("Fehler in Send_EMail.", File.ReadAllText(Directory.GetFiles(Folder, "Mail_*").Single()))
    End Sub

    <Fact>
    Public Sub LogWritesEveryFormOfEntryIntoTheDaysFile()
        ClassLoggerSW.Init(Folder, "SW_")
        ' The file name is the prefix, the current date as yyyy_MM_dd, and .txt, so Init creates
        ' one file per day.
        Dim logFile = Path.Combine(Folder, "SW_" & Date.Now.ToString("yyyy_MM_dd") & ".txt")
        Assert.True(File.Exists(logFile))
        Dim ex As New InvalidOperationException("kaputt")
        ClassLoggerSW.Add("eins")
        ClassLoggerSW.Add("zwei", False)
        ClassLoggerSW.Add("Klasse", "drei")
        ClassLoggerSW.Add(ex)
        ClassLoggerSW.Add("Klasse", ex)
        ClassLoggerSW.Add("Klasse", "vier", ex)
        Dim lines = File.ReadAllLines(logFile)
        ' Each of the six Add calls writes one line: the False overload writes the bare text, and
        ' the others prefix a timestamped "Nachricht (...)" header and append the class and
        ' message after " => ".
        Assert.Equal(6, lines.Length)
        Assert.StartsWith("Nachricht (", lines(0))
        Assert.EndsWith("): eins", lines(0))
        Assert.Equal("zwei", lines(1))
        Assert.EndsWith("): Klasse => drei", lines(2))
        Assert.EndsWith("): kaputt []", lines(3))
        Assert.EndsWith("): kaputt [] => Klasse", lines(4))
        Assert.EndsWith("): kaputt [] => Klasse => vier", lines(5))

        ClassLoggerSW.Init("")
        ' Init with an empty folder writes into a Log folder beside the assembly, still with the
        ' SW_ prefix.
        Dim beside = Path.Combine(Path.GetDirectoryName(GetType(ClassLoggerSW).Assembly.Location), "Log", "SW_" & Date.Now.ToString("yyyy_MM_dd") & ".txt")
        Assert.True(File.Exists(beside))
        Assert.True(ClassLoggerSW.CheckIsLogWritable())
    End Sub

    <Fact>
    Public Sub LogInAFolderThatCannotBeWrittenWritesNothing()
        ' Init on a folder that cannot be written throws; afterwards CheckIsLogWritable reports
        ' False and the Add calls below write no file.
        Assert.ThrowsAny(Of Exception)(Sub() ClassLoggerSW.Init("/proc", "SW_"))
        Assert.False(ClassLoggerSW.CheckIsLogWritable())
        ' Given its own folder and prefix, CheckIsLogWritable creates that day's file there and
        ' returns True.
        Assert.True(ClassLoggerSW.CheckIsLogWritable(Folder, "Check_"))
        Assert.True(File.Exists(Path.Combine(Folder, "Check_" & Date.Now.ToString("yyyy_MM_dd") & ".txt")))
        ClassLoggerSW.Add("eins")
        ClassLoggerSW.Add("Klasse", "vier", New InvalidOperationException("kaputt"))
        Assert.Empty(Directory.GetFiles("/proc", "SW_*"))
    End Sub

End Class
