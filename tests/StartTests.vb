''' <summary>
''' Builds the application's main form without starting the app and checks that it is the default
''' Form1 instance, is an MDI container, and becomes Form3's MdiParent once Form3 shows.
''' </summary>
Public Class StartTests
    Private Class App
        Inherits Global.EMIBD9.My.MyApplication

        ''' <summary>
        ''' OnCreateMainForm is protected, so this subclass exposes it and returns the MainForm it
        ''' sets.
        ''' </summary>
        Function CreatedMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub MainWindowIsTheMdiParentOfForm3()
        Dim forms = Global.EMIBD9.My.MyProject.Forms
        Dim main = New App().CreatedMainForm()
        Assert.Same(forms.Form1, main)
        Assert.True(main.IsMdiContainer)
        forms.Form3.Show()
        Assert.Same(main, forms.Form3.MdiParent)
        main.Close()
    End Sub
End Class
