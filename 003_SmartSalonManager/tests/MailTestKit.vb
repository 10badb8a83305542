Imports System.IO

''' <summary>
''' The receiving SMTP server for jobs that send e-mail or e-mail-to-SMS: Debian's aiosmtpd on
''' 127.0.0.1:25 (the program's SmtpClient uses the default port), storing what arrives in a
''' Maildir. Tests point the SMTPHost setting at 127.0.0.1.
''' </summary>
Module MailTestKit

    Private Server As Process
    Private Maildir As String

    ''' <summary>Starts the server once per run, and forgets the mail that earlier tests received.</summary>
    Public Sub StartMailServer()
        If Server Is Nothing OrElse Server.HasExited Then
            Maildir = Path.Combine(Path.GetTempPath(), "salon-mail-" & Guid.NewGuid().ToString("N"))
            Server = Process.Start(New ProcessStartInfo("/usr/bin/python3", "-m aiosmtpd -n -l 127.0.0.1:25 -c aiosmtpd.handlers.Mailbox """ & Maildir & """") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
            AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() If Not Server.HasExited Then Server.Kill()
            Dim until As Date = Date.Now.AddSeconds(20)
            Do Until Date.Now > until
                Try
                    Using probe As New Net.Sockets.TcpClient("127.0.0.1", 25)
                    End Using
                    Exit Do
                Catch ex As Net.Sockets.SocketException
                    Threading.Thread.Sleep(200)
                End Try
            Loop
        End If
        For Each box As String In {"new", "cur"}
            If Directory.Exists(Path.Combine(Maildir, box)) Then
                For Each mail As String In Directory.GetFiles(Path.Combine(Maildir, box))
                    File.Delete(mail)
                Next
            End If
        Next
    End Sub

    ''' <summary>The raw text of every message received since StartMailServer.</summary>
    Public Function ReceivedMail() As List(Of String)
        Dim folder As String = Path.Combine(Maildir, "new")
        If Not Directory.Exists(folder) Then Return New List(Of String)
        Return Directory.GetFiles(folder).OrderBy(Function(f) File.GetLastWriteTime(f)).Select(Function(f) File.ReadAllText(f)).ToList()
    End Function

End Module
