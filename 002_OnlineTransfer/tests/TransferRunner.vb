Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' The child process of a test: runs OnlineTransfer's own entry point with this process's
''' arguments, its online connection string set to the stand-in, and closes each message box it
''' shows, writing the box's text to standard output.
''' </summary>
Module TransferRunner
    Sub Main(ByVal args As String())
        Dim program As Assembly = GetType(Online_Transfer.frmMain).Assembly
        Dim settings = CType(program.GetType("Online_Transfer.My.MySettings").GetProperty("Default").GetValue(Nothing), System.Configuration.ApplicationSettingsBase)
        settings("OnlineConnectionString") = Environment.GetEnvironmentVariable("ONLINE_CONNECTION")
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name.Contains("MessageBox")).ToList()
                                        Dim text As FieldInfo = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                        Console.WriteLine("MSGBOX: " & If(text Is Nothing, box.Text, CStr(text.GetValue(box))).Replace(vbCrLf, " ").Replace(vbLf, " "))
                                        box.DialogResult = DialogResult.OK
                                    Next
                                End Sub
        closer.Start()
        program.EntryPoint.Invoke(Nothing, New Object() {args})
    End Sub
End Module
