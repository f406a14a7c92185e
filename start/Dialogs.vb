Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' MsgBox opens a real dialog (Windows Forms under Mono, on Xvfb here). Where Excel's user would read
''' it and press its default button, this background thread does: it hands on the dialog's title and
''' text, then closes it.
''' </summary>
Public Module Dialogs

    Private _started As Boolean

    Public Sub Start(read As Action(Of String))
        If _started Then Return
        _started = True
        ' Mono's WCF client now and then deadlocks a synchronous call on a thread that holds the
        ' Windows Forms synchronization context, which the first dialog would install.
        WindowsFormsSynchronizationContext.AutoInstall = False
        Dim answerer As New Threading.Thread(
            Sub()
                Do
                    Threading.Thread.Sleep(100)
                    For Each dialog As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        dialog.Invoke(Sub()
                                          read("[" & dialog.Text & "] " & Shown(dialog))
                                          dialog.Close()
                                      End Sub)
                    Next
                Loop
            End Sub)
        answerer.IsBackground = True
        answerer.Start()
    End Sub

    Private Function Shown(dialog As Form) As String
        Dim text As FieldInfo = dialog.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
        Return If(text Is Nothing, "", CStr(text.GetValue(dialog))).Replace(vbCrLf, " / ").Replace(vbLf, " / ")
    End Function

End Module
