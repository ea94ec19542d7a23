''' <summary>
''' Checks that startup creates the default Main form as the main window, titled BelviLia.
''' </summary>
Public Class StartTests

    Private Class Start
        Inherits BelviLia.My.MyApplication

        ''' <summary>
        ''' Exposes the protected OnCreateMainForm so the form is created without running the
        ''' application.
        ''' </summary>
        Public Function MainFormCreated() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub TheStartCreatesMainAsTheMainForm()
        Dim form As Form = New Start().MainFormCreated()
        Assert.Same(BelviLia.My.MyProject.Forms.Main, form)
        Assert.Equal("BelviLia", form.Text)
    End Sub

End Class
