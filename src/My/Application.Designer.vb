Namespace My

    ''' <summary>
    ''' Starts the program with SoftwareMainForm as its main window; its Load shows Main inside it.
    ''' </summary>
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.HelicalCoilHex.SoftwareMainForm
            System.Windows.Forms.Application.AddMessageFilter(New ClosedWindowPaintFilter)
        End Sub

        ''' <summary>
        ''' Under Mono a window that became an MDI child in its Load is still sent paint messages
        ''' after it closes. Its ObjectDisposedException would end the program, and the unvalidated
        ''' paint would come back for ever.
        ''' </summary>
        Private Sub MyApplication_UnhandledException(sender As Object, e As ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            If TypeOf e.Exception Is ObjectDisposedException Then e.ExitApplication = False
        End Sub

        Private Class ClosedWindowPaintFilter
            Implements IMessageFilter

            Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
                Const WM_PAINT As Integer = &HF
                Dim target As Control = If(m.Msg = WM_PAINT, Control.FromHandle(m.HWnd), Nothing)
                If target Is Nothing OrElse Not target.IsDisposed Then Return False
                NativeWindow.FromHandle(m.HWnd).DefWndProc(m)
                Return True
            End Function
        End Class

    End Class

End Namespace
