''' <summary>
''' Builds the application's startup object by reflection, runs its main-form creation and checks
''' that the resulting SplashScreen1 shows a 496 by 303 image in its first control.
''' </summary>
Public Class SplashScreen1Tests

    <Fact>
    Public Sub StartOpensSplashScreenWithTitleImage()
        Dim app = Activator.CreateInstance(GetType(Space_Invaders.SplashScreen1).Assembly.GetType("Space_Invaders.My.MyApplication"))
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        ' The main form is read only after this call sets it.
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Using splash = Assert.IsType(Of Space_Invaders.SplashScreen1)(app.GetType().GetProperty("MainForm", flags).GetValue(app))
            Dim picture = Assert.IsType(Of PictureBox)(splash.Controls(0))
            Assert.Equal(New Size(496, 303), picture.Image.Size)
        End Using
    End Sub
End Class
