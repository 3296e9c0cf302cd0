Imports Xunit

Public Class StartTests

    ''' <summary>
    ''' Subclass exposes the protected form-creation step and MainForm to the test.
    ''' </summary>
    Private Class Started
        Inherits Global.My.MyApplication

        Function CreatedMainForm() As Global.System.Windows.Forms.Form
            ' Reading MainForm right after this call checks what the call produced.
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Sub MyApplicationGivesAMainFormAndSavesSettingsOnExit()
        Dim app As New Started()
        Assert.NotNull(app.CreatedMainForm())
        Assert.True(app.SaveMySettingsOnExit)
    End Sub
End Class
