Imports System.Globalization
Imports System.Threading
Namespace My
    Partial Friend Class MyApplication
        ' The forms write and read dates as "dd-MMM-yy" text (date pickers, SQL, CDate), which is
        ' the short date format of the Windows regional settings the program was made for.
        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            Dim Regional As CultureInfo = CType(CultureInfo.InvariantCulture.Clone(), CultureInfo)
            Regional.DateTimeFormat.ShortDatePattern = "dd-MMM-yy"
            CultureInfo.DefaultThreadCurrentCulture = Regional
            Thread.CurrentThread.CurrentCulture = Regional
            ' As .NET on Windows does, an error in a handler is shown and the program goes on
            ' (under Mono it would otherwise leave the window's message loop).
            AddHandler System.Windows.Forms.Application.ThreadException, Sub(s, ev) MsgBox(ev.Exception.Message)
        End Sub
    End Class
End Namespace
