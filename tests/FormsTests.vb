''' <summary>
''' Checks the application's forms: the splash screen's background size, the contact dialog's logo
''' size and that Enter closes it with OK, and that starting the application shows the splash screen
''' and then the contact dialog.
''' </summary>
Public Class FormsTests

    <Fact>
    Public Sub SplashScreenShowsOPenpage()
        Using splash As New SplashScreen1()
            Assert.Equal(New Drawing.Size(750, 450), splash.BackgroundImage.Size)
        End Using
    End Sub

    <Fact>
    Public Sub ContactDialogShowsLogoAndEnterClosesItWithOK()
        Using contact As New Dialog3()
            Assert.Equal(New Drawing.Size(100, 65), contact.PictureBox1.Image.Size)
            Dim enter As Message = Message.Create(contact.Handle, &H100, New IntPtr(Keys.Enter), IntPtr.Zero)
            ' ShowDialog blocks, so the Enter message is preprocessed only once the dialog is
            ' shown.
            AddHandler contact.Shown, Sub() contact.PreProcessMessage(enter)
            Assert.Equal(DialogResult.OK, contact.ShowDialog())
        End Using
    End Sub

    <Fact>
    Public Sub StartShowsSplashScreenThenContactDialog()
        Dim start = DPM_111C.My.MyProject.Application, splash As Form = Nothing, contact As Form = Nothing
        ' Captures the splash screen at startup for checking after Main returns.
        AddHandler start.Startup, Sub() splash = start.SplashScreen
        Dim closeContact As EventHandler =
            Sub()
                contact = Application.OpenForms.OfType(Of Dialog3)().FirstOrDefault(Function(f) f.Visible)
                If contact IsNot Nothing Then contact.Close()
            End Sub
        ' Closing the visible contact dialog on idle lets Main return; Finally detaches the
        ' handler.
        AddHandler Application.Idle, closeContact
        Try
            DPM_111C.My.MyApplication.Main(New String() {})
        Finally
            RemoveHandler Application.Idle, closeContact
        End Try
        Assert.IsType(Of SplashScreen1)(splash)
        Assert.IsType(Of Dialog3)(contact)
    End Sub
End Class
