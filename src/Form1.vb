''' <summary>
''' Button1 opens Form8. Button2 copies TextBox7 into moch and TextBox1 into oboryd, then opens
''' Form3.
''' </summary>
Public Class Form1
    Public moch As String 'Мощность тепловыделения оборудования, Вт
    Public oboryd As String 'Установленное оборудование

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form8.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Both fields are set before Form3.Show, so they hold the current text when Form3 appears.
        moch = TextBox7.Text
        oboryd = TextBox1.Text
        Form3.Show()
    End Sub
End Class
