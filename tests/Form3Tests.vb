''' <summary>
''' Checks the fan configurator, which takes its heat power from TextBox7 of the start window and
''' writes the chosen fan and its accessories into RichTextBox1. ShowForm3 reaches it the way a user
''' does, through Form1's Button2. Dispose drops Form3 and Form1, so each test starts from fresh
''' forms. Button3 recomputes from the combo boxes. Refusals are collected as message-box texts by
''' Answering, and each test expects exactly those messages.
''' </summary>
Public Class Form3Tests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.Form3 = Nothing
        Forms.Form1 = Nothing
    End Sub

    Private Function ShowForm3(power As String) As Global.tbalance.Form3
        Forms.Form1.Show()
        Forms.Form1.TextBox7.Text = power
        Forms.Form1.Button2.PerformClick()
        Return Forms.Form3
    End Function

    <Fact>
    Public Sub OnShowRecommendsTheFanForTheHeatPower()
        ' 968 * 3.1 / 15 = 200, the top of the 200/220 fan's band
        Dim form = ShowForm3("968")
        Assert.True(form.Visible)
        ' The fan's article leads the text, and the accessory articles follow it.
        Assert.StartsWith("R5KVL15230", form.RichTextBox1.Text)
        Assert.Contains("R5KF15", form.RichTextBox1.Text)
        Assert.Contains("R5THV2", form.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub ChangeRecomputesFromTheChosenFactors()
        Dim form = ShowForm3("600")
        ' The altitude band raises the factor from 3.1 to 3.5, and ComboBox4 supplies the divisor
        ' 5 in the formula below.
        form.ComboBox1.Text = "сверху"
        form.ComboBox2.Text = "750–1000"
        form.ComboBox4.Text = "5"
        form.Button3.PerformClick()
        ' 600 * 3.5 / 5 = 420, the top of the ceiling filter fan's band
        Assert.StartsWith("R5KTEV230", form.RichTextBox1.Text)
        Assert.True(form.PictureBox1.Visible)
        Assert.False(form.PictureBox2.Visible)
    End Sub

    <Fact>
    Public Sub ChangeRefusesCeilingFansWithDirectCurrentOrEmc()
        Dim form = ShowForm3("300")
        form.ComboBox1.Text = "сверху"
        form.ComboBox5.Text = "24 DC"
        Assert.Equal({"Для потолочных вентиляторов не предусмотрено использование постоянного напряжения"}, Answering(Sub() form.Button3.PerformClick()))
        form.ComboBox3.Text = "ЭМС"
        ' ComboBox5 still holds 24 DC, yet only the EMC message appears. The EMC refusal is
        ' therefore reached before the DC one and stops the recompute.
        Assert.Equal({"Для потолочных вентиляторов не предусмотрено ЭМС исполнение"}, Answering(Sub() form.Button3.PerformClick()))
    End Sub

    <Fact>
    Public Sub ChangeAsksForInputsItCannotUse()
        Dim form = ShowForm3("300")
        ' ComboBox4 is the divisor of the airflow formula, and a value of 0 gets the same fill-in
        ' message as a missing input.
        form.ComboBox4.Text = "0"
        Assert.Equal({"Пожалуйста заполните все необходимые параметры"}, Answering(Sub() form.Button3.PerformClick()))
    End Sub

    <Fact>
    Public Sub ChangeSaysWhenThePowerIsOutOfRange()
        Dim form = ShowForm3("300")
        form.ComboBox5.Text = "48 DC"
        form.ComboBox4.Text = "5"
        ' 300 * 3.1 / 5 = 186 fits the 48 V fan; 3000 W gives 1860, beyond every DC fan
        form.Button3.PerformClick()
        Assert.StartsWith("R5KV15048", form.RichTextBox1.Text)
        ' Button3 rereads the power from Form1, so changing TextBox7 there is enough to push the
        ' DC airflow past every band.
        Forms.Form1.TextBox7.Text = "3000"
        Assert.Equal({"Вне диапазона для постоянного напряжения"}, Answering(Sub() form.Button3.PerformClick()))
    End Sub
End Class
