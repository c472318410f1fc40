' Appends timestamped message and exception lines to a dated UTF-8 text file through shared,
' process-wide state. Init (or SetSpeicherort) must run first so that the folder and the file path
' are set; until then OpenFile finds no folder and every write reports failure. Each Add overload
' opens an appending writer, writes one line and closes it again, so the file stays closed between
' calls. Failures never throw to the caller; they are routed to ShowErrorMessage instead.
Imports System.IO


Public Class ClassLoggerSW

    Private Shared DateiSpeicherort As String = Nothing
    Private Shared DateiPrefix As String = ""
    Private Shared Datei As String = Nothing
    Private Shared Dateiname As String = ""
    ''' <summary>
    ''' The single writer shared by every method; it is only non-Nothing between an OpenFile and the
    ''' following CloseFile.
    ''' </summary>
    Private Shared StreamWriter As StreamWriter = Nothing

    Private Shared _Helper As New ClassHelper
    ''' <summary>
    ''' Latched to True by the first ShowErrorMessage call and never reset.
    ''' </summary>
    Private Shared HasInformedAboutError As Boolean = False

#Region " Functions & Subs "

    ''' <summary>
    ''' An empty prefix leaves any earlier SetPrefix value in place rather than clearing it.
    ''' </summary>
    Public Shared Sub Init(speicherort As String, Optional prefix As String = "", Optional appendFile As Boolean = True)
        SetSpeicherort(speicherort)
        If prefix <> "" Then SetPrefix(prefix)

        ' The date is fixed here, so an Init on 2024-03-05 with prefix "SW_" sends every later Add
        ' to "...SW_2024_03_05.txt", even after midnight, until Init runs again.
        Dateiname = DateiSpeicherort & "\" & DateiPrefix & DateTime.Now.ToString("yyyy_MM_dd") & ".txt"

        If Not _Helper.FileExists(Dateiname) Then
            My.Computer.FileSystem.WriteAllText(Dateiname, String.Empty, False)
        End If

        ' The result is discarded; a failure only reaches ShowErrorMessage.
        CheckIsLogWritable()
    End Sub

    Public Shared Sub SetSpeicherort(speicherort As String)
        Dim dirInfo As New DirectoryInfo(My.Application.Info.DirectoryPath & "\Log")

        ' An empty argument selects a "Log" subfolder of the application directory and creates it
        ' if needed; a given path is used as is and is never created.
        If speicherort = "" Then
            If Not (dirInfo.Exists) Then
                Directory.CreateDirectory(My.Application.Info.DirectoryPath & "\Log")
            End If
            DateiSpeicherort = My.Application.Info.DirectoryPath & "\Log\"
        Else
            DateiSpeicherort = speicherort
        End If
    End Sub

    Public Shared Sub SetPrefix(prefix As String)
        DateiPrefix = prefix
    End Sub

    ''' <summary>
    ''' With mit_prefix False the text is written bare, with no timestamp or label.
    ''' </summary>
    Public Shared Sub Add(information As String, Optional mit_prefix As Boolean = True)
        If OpenFile() Then
            Try
                If mit_prefix Then
                    StreamWriter.WriteLine("Nachricht (" & Date.Now & "): " & information)
                Else
                    StreamWriter.WriteLine(information)
                End If

                CloseFile()
            Catch ex As Exception
                ShowErrorMessage()
            End Try
        Else
            ShowErrorMessage()
        End If
    End Sub

    ''' <summary>
    ''' Writes e.g. "Exception (&lt;now&gt;): Mod.Fn =&gt; text"; the date uses the current
    ''' culture's format.
    ''' </summary>
    Public Shared Sub Add(ClassFunction As String, information As String)
        If OpenFile() Then
            Try
                StreamWriter.WriteLine("Exception (" & Date.Now & "): " & ClassFunction & " => " & information)
                CloseFile()
            Catch ex As Exception
                ShowErrorMessage()
            End Try
        Else
            ShowErrorMessage()
        End If
    End Sub

    Public Shared Sub Add(ex As Exception)
        If OpenFile() Then
            Try
                StreamWriter.WriteLine("Exception (" & Date.Now & "): " & ex.Message & " [" & ex.Source & "]")
                CloseFile()
            Catch exc As Exception
                ShowErrorMessage()
            End Try
        Else
            ShowErrorMessage()
        End If
    End Sub

    Public Shared Sub Add(ClassFunction As String, ex As Exception)
        If OpenFile() Then
            Try
                StreamWriter.WriteLine("Exception (" & Date.Now & "): " & ex.Message & " [" & ex.Source & "] => " & ClassFunction)
                CloseFile()
            Catch exc As Exception
                ShowErrorMessage()
            End Try
        Else
            ShowErrorMessage()
        End If
    End Sub

    Public Shared Sub Add(ClassFunction As String, information As String, ex As Exception)
        If OpenFile() Then
            Try
                StreamWriter.WriteLine("Exception (" & Date.Now & "): " & ex.Message & " [" & ex.Source & "] => " & ClassFunction & " => " & information)
                CloseFile()
            Catch exc As Exception
                ShowErrorMessage()
            End Try
        Else
            ShowErrorMessage()
        End If
    End Sub

    ''' <summary>
    ''' Returns a Boolean as Object; True means StreamWriter now holds an open appending writer on
    ''' Dateiname.
    ''' </summary>
    Private Shared Function OpenFile()
        Try
            ' Releases a writer that a failed write left open, so the file can be opened again.
            CloseFile()
            ' Without a folder the writer stays Nothing after CloseFile, so the result is False.
            If DateiSpeicherort <> Nothing Then
                ' Appending an empty string creates the file when it is missing and leaves
                ' existing content untouched.
                My.Computer.FileSystem.WriteAllText(Dateiname, String.Empty, True)
                StreamWriter = New StreamWriter(Dateiname, True, System.Text.Encoding.UTF8)
            End If

            If StreamWriter IsNot Nothing Then
                Return True
            Else
                Return False
            End If
        Catch exc As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The parameters shadow the shared fields, so the stored path is left unchanged; the date is
    ''' taken at call time.
    ''' </summary>
    Private Shared Function OpenFile(DateiSpeicherort As String, DateiPrefix As String)
        Try
            CloseFile()
            If DateiSpeicherort <> Nothing Then
                Dim tmp_Dateipfadname As String = DateiSpeicherort & "\" & DateiPrefix & DateTime.Now.ToString("yyyy_MM_dd") & ".txt"

                My.Computer.FileSystem.WriteAllText(tmp_Dateipfadname, String.Empty, True)
                StreamWriter = New StreamWriter(tmp_Dateipfadname, True, System.Text.Encoding.UTF8)
            End If

            If StreamWriter IsNot Nothing Then
                Return True
            Else
                Return False
            End If
        Catch exc As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Setting the field back to Nothing is what OpenFile checks to report success.
    ''' </summary>
    Private Shared Sub CloseFile()
        If StreamWriter IsNot Nothing Then
            StreamWriter.Close()
            StreamWriter = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Opens and closes the configured file once to prove that it can be written.
    ''' </summary>
    Public Shared Function CheckIsLogWritable()
        If OpenFile() Then
            Try
                CloseFile()
            Catch exc As Exception
                ShowErrorMessage()
                Return False
            End Try
        Else
            ShowErrorMessage()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Probes another folder and prefix without changing the configured path.
    ''' </summary>
    Public Shared Function CheckIsLogWritable(vDateiSpeicherort As String, vDateiPrefix As String)
        If OpenFile(vDateiSpeicherort, vDateiPrefix) Then
            Try
                CloseFile()
            Catch exc As Exception
                ShowErrorMessage()
                Return False
            End Try
        Else
            ShowErrorMessage()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Only sets the flag; nothing is displayed or thrown, so callers continue after a failed
    ''' write.
    ''' </summary>
    Private Shared Sub ShowErrorMessage()
        If Not HasInformedAboutError Then
            HasInformedAboutError = True
        End If
    End Sub

#End Region

End Class
