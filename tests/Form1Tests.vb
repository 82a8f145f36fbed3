''' <summary>
''' Checks the start window: Button1 shows the wizard and Button2 the fan configurator, and the
''' power and equipment typed into it come back as moch and oboryd. Dispose drops all three default
''' forms.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.Form8 = Nothing
        Forms.Form3 = Nothing
        Forms.Form1 = Nothing
    End Sub

    <Fact>
    Public Sub StartWindowOpensTheWizardAndTheFanConfigurator()
        Dim form = Forms.Form1
        form.Show()
        form.TextBox7.Text = "500"
        form.TextBox1.Text = "Шкаф автоматики"
        form.Button1.PerformClick()
        Assert.True(Forms.Form8.Visible)
        form.Button2.PerformClick()
        Assert.True(Forms.Form3.Visible)
        Assert.Equal("500", form.moch)
        Assert.Equal("Шкаф автоматики", form.oboryd)
    End Sub
End Class
