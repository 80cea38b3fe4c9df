<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts from a new main form, the program's default instance, shown; it and the
''' More e-mails window are dropped afterwards, so that no test sees another's addresses or body.
''' </summary>
Public MustInherit Class FormsTest
    Implements IDisposable

    Protected ReadOnly Main As Mail_It.Form1 = MyProject.Forms.Form1

    Protected Sub New()
        Main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        MyProject.Forms.SendMore = Nothing
        MyProject.Forms.Form1 = Nothing
    End Sub

    ''' <summary>Runs the action, closing each message box it shows; returns their texts.</summary>
    Protected Shared Function MessagesShownBy(action As Action) As List(Of String)
        Dim shown As New List(Of String)
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick,
            Sub()
                For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                    shown.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                    box.Close()
                Next
            End Sub
        closer.Start()
        Try
            action()
        Finally
            closer.Dispose()
        End Try
        Return shown
    End Function
End Class
