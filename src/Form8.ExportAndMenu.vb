' This part of the form exports the calculation report and handles the menu, toolbar and tab
' events. Each export routine shows a save dialog and stops if no file name comes back. Otherwise
' it starts Excel or Word through late-bound COM and opens the Report.xls or Report.doc template
' from the application folder. It copies RichTextBox1, eleven result labels and oboryd into the
' template, then writes the result to the chosen path. On the air-conditioner tab, the enclosure
' choice in ComboBox3 decides the setup: KondYlu4 locks the mounting, phase, voltage and size
' fields to fixed values, while KondBHYTPU refills the lists so the user can choose.
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The template is opened instead of creating a new workbook, so the fixed cell addresses below
    ''' depend on the template's layout. SaveAs writes the filled copy to the chosen path.
    ''' </summary>
    Private Sub ExportExcel() 'Экспорт в ексель
        Try
            Dim saveDiag As New SaveFileDialog
            saveDiag.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            saveDiag.Filter = "Книга Excel 97-2003 (*.xls)|*.xls"
            saveDiag.ShowDialog(Me)
            Dim path As String = saveDiag.FileName
            ' A fresh dialog starts with an empty FileName, so if the user cancels, FileName stays
            ' empty and Excel is never started.
            If path <> "" Then
                ' The object is late-bound, so member names resolve only at run time. A missing
                ' Excel install, a missing template or a mistyped member all land in the Catch.
                Dim o = CreateObject("Excel.Application")
                Dim book = o.Workbooks.open(Application.StartupPath & "\Report.xls")
                Dim sheet = book.Worksheets(1)
                ' Cell map shared with PDFExport: B8 gets the equipment text, B24 to B34 get
                ' Label36, Label14 and Label41 to Label49 in that order, and B54 gets oboryd. Keep
                ' both routines and the Word text in the same order.
                sheet.Range("b8").Value = RichTextBox1.Text
                sheet.Range("b24").Value = Label36.Text
                sheet.Range("b25").Value = Label14.Text
                sheet.Range("b26").Value = Label41.Text
                sheet.Range("b27").Value = Label42.Text
                sheet.Range("b28").Value = Label43.Text
                sheet.Range("b29").Value = Label44.Text
                sheet.Range("b30").Value = Label45.Text
                sheet.Range("b31").Value = Label46.Text
                sheet.Range("b32").Value = Label47.Text
                sheet.Range("b33").Value = Label48.Text
                sheet.Range("b34").Value = Label49.Text
                sheet.Range("b54").Value = oboryd
                o.visible = False
                ' The save dialog has already asked about overwriting, so Excel must not ask again.
                o.DisplayAlerts = False
                book.SaveAs(path)
                o.Quit()
                sheet = vbNull
                book = vbNull
                o = vbNull
            End If
        Catch ex As Exception
            MsgBox("Ошибка экспорта: " & ex.Message)
        End Try
    End Sub
    Private Sub PictureBox31_Click(sender As Object, e As EventArgs) Handles PictureBox31.Click
        ExportExcel()
    End Sub


    ''' <summary>
    ''' Fills the template exactly as ExportExcel does, but prints it to PDF instead of saving a
    ''' workbook.
    ''' </summary>
    Private Sub PDFExport() 'Экспорт в PDF 
        Try
            Dim saveDiag As New SaveFileDialog
            saveDiag.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            saveDiag.Filter = "PDF (*.pdf)|*.pdf"
            saveDiag.ShowDialog(Me)
            Dim path As String = saveDiag.FileName
            If path <> "" Then
                Dim o = CreateObject("Excel.Application")
                Dim book = o.Workbooks.open(Application.StartupPath & "\Report.xls")
                Dim sheet = book.Worksheets(1)
                sheet.Range("b8").Value = RichTextBox1.Text
                sheet.Range("b24").Value = Label36.Text
                sheet.Range("b25").Value = Label14.Text
                sheet.Range("b26").Value = Label41.Text
                sheet.Range("b27").Value = Label42.Text
                sheet.Range("b28").Value = Label43.Text
                sheet.Range("b29").Value = Label44.Text
                sheet.Range("b30").Value = Label45.Text
                sheet.Range("b31").Value = Label46.Text
                sheet.Range("b32").Value = Label47.Text
                sheet.Range("b33").Value = Label48.Text
                sheet.Range("b34").Value = Label49.Text
                sheet.Range("b54").Value = oboryd
                o.visible = False
                ' The first argument, 0, is Excel's PDF format type. The call exports the active
                ' sheet, so it relies on the template opening with its first worksheet active,
                ' because that is the sheet that was filled.
                book.ActiveSheet.ExportAsFixedFormat(0, path)

                ' Closing without saving keeps this report's data out of the template on disk and
                ' avoids a save prompt in the hidden instance.
                book.Close(False)
                o.Quit()
                sheet = vbNull
                book = vbNull
                o = vbNull
            End If
        Catch ex As Exception
            MsgBox("Ошибка экспорта: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Word gets the same data as running text rather than cells: a heading with the equipment
    ''' text, a heading with the eleven labels one per line in the Excel order, and a heading with
    ''' oboryd.
    ''' </summary>
    Private Sub WordExport() 'Экспорт в word
        Try
            Dim dialogsave As New SaveFileDialog
            dialogsave.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            dialogsave.Filter = "Документ Word 97-2003 (*.doc)|*.doc"
            dialogsave.ShowDialog(Me)
            Dim t As String = dialogsave.FileName
            If t <> "" Then

                Dim w, d, p As Object
                w = CreateObject("Word.Application")
                w.Visible = False
                d = w.Documents.open(Application.StartupPath & "\Report.doc")
                ' Paragraphs.Add with no range appends at the end of the document, so the
                ' template's own content stays above the report text.
                p = d.Content.Paragraphs.Add
                p.Range.Text = "Рекомендуемое оборудование VELVELIO:" & vbNewLine & RichTextBox1.Text & vbNewLine &
                     vbNewLine & "Параметры расчета:" & vbNewLine & Label36.Text & vbNewLine & Label14.Text & vbNewLine & Label41.Text & vbNewLine & Label42.Text & vbNewLine & Label43.Text & vbNewLine & Label44.Text & vbNewLine & Label45.Text & vbNewLine & Label46.Text & vbNewLine & Label47.Text & vbNewLine & Label48.Text & vbNewLine & Label49.Text & vbNewLine &
                     vbNewLine & "Установленное оборудование:" & vbNewLine & oboryd
                ' After SaveAs the document has no unsaved changes, so Quit closes Word without a
                ' prompt, and the template file keeps its original content.
                d.SaveAs(t)
                w.Quit()

                w = vbNull
                d = vbNull
            End If
        Catch ex As Exception
            MsgBox("Ошибка экспорта: " & ex.Message)
        End Try
    End Sub

    Private Sub PictureBox59_Click(sender As Object, e As EventArgs) Handles PictureBox59.Click
        WordExport()
    End Sub

    Private Sub PictureBox60_Click(sender As Object, e As EventArgs) Handles PictureBox60.Click
        PDFExport()
    End Sub

    ''' <summary>
    ''' Process.Start opens the workbook with whatever program the system associates with .xls
    ''' files.
    ''' </summary>
    Private Sub РедакторБДToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles РедакторБДToolStripMenuItem.Click
        Process.Start(Application.StartupPath & "\BAZA1a1.xls")
    End Sub

    Private Sub ВыходToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ВыходToolStripMenuItem.Click
        Application.Exit()
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        ' Form5 here is the VB default instance, so repeated clicks show the same window again
        ' instead of opening new ones.
        Form5.Show()
    End Sub

    Private Sub ВыборСеченияМедныхШинToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ВыборСеченияМедныхШинToolStripMenuItem.Click
        Form4.Show()
    End Sub

    Private Sub ВоздушныйПотокВентиляторовToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ВоздушныйПотокВентиляторовToolStripMenuItem.Click
        Form6.Show()
    End Sub

    Private Sub ЭлСхемыАксессуаровКонтроляМикроклиматаToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ЭлСхемыАксессуаровКонтроляМикроклиматаToolStripMenuItem.Click
        Form7.Show()
    End Sub

    Private Sub ExcelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExcelToolStripMenuItem.Click
        ExportExcel()
    End Sub

    Private Sub WordToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WordToolStripMenuItem.Click
        WordExport()
    End Sub

    Private Sub PdfToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PdfToolStripMenuItem.Click
        PDFExport()
    End Sub

    Private Sub TabPage6_enter(sender As Object, e As EventArgs) Handles TabPage6.Enter
        Wpe4uC4utatb()
        ViborKartinkiPe4i()
    End Sub
    ''' <summary>
    ''' The two conditions are exact complements, so exactly one branch runs. For example,
    ''' TBmin=-20, TBmax=35, TOmin=20, TOmax=35 and Wo&lt;Wq enables CheckBox6, while TOmin=4
    ''' disables it and also clears any existing tick.
    ''' </summary>
    Private Sub PodborParametrovKondeya()
        PkondC4utatb()

        If TBmin >= -50 And TBmax <= 50 And TOmin >= 5 And TOmax <= 50 And Wo < Wq Then
            CheckBox6.Enabled = True
        End If

        If TBmin < -50 Or TBmax > 50 Or TOmin < 5 Or TOmax > 50 Or Wo >= Wq Then
            CheckBox6.Enabled = False
            CheckBox6.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Every entry first restores the editable defaults and hides the warning, so the conditions
    ''' below always start from a known state.
    ''' </summary>
    Private Sub TabPage8_Enter(sender As Object, e As EventArgs) Handles TabPage8.Enter
        PkondC4utatb()
        ComboBox13.Enabled = True
        ComboBox13.BackColor = Color.White
        ComboBox14.Enabled = True
        ComboBox14.BackColor = Color.White
        ComboBox3.Enabled = True
        ComboBox3.BackColor = Color.White
        Label56.Visible = False
        PictureBox61.Visible = False

        ' For example, TBmin=5 locks the enclosure to the outdoor option. KondYlu4 is called
        ' directly, so the outdoor setup applies whether or not assigning Text raises
        ' SelectedIndexChanged.
        If TBmin < 10 Then
            ComboBox3.Enabled = False
            ComboBox3.BackColor = Color.LightGray
            ComboBox3.Text = "IP56 (outdoor)"
            KondYlu4()
        End If


        ' The warning shows when the range leaves 30 to 40; for example, TOmin=25 or TOmax=45
        ' shows it.
        If TOmin < 30 Or TOmax > 40 Then
            Label56.Visible = True
            PictureBox61.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Only these two exact strings do anything, and they must match the ComboBox3 items and the
    ''' text assigned in TabPage8_Enter. Any other text leaves the fields as they are.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles ComboBox3.SelectedIndexChanged
        If ComboBox3.Text = "IP34 (indoor)" Then
            KondBHYTPU()
        End If

        If ComboBox3.Text = "IP56 (outdoor)" Then 'оборудование для наружного использования
            KondYlu4()
        End If

    End Sub

    ''' <summary>
    ''' Emptying the item lists leaves the disabled combos with only the fixed Text values. Hiding
    ''' GroupBox18 and unticking CheckBox10 to CheckBox14 clears any options picked under the indoor
    ''' setup.
    ''' </summary>
    Private Sub KondYlu4()
        ComboBox14.Items.Clear()
        ComboBox14.Text = ""
        ComboBox13.Items.Clear()
        ComboBox13.Text = ""
        TextBox6.Text = ""
        TextBox7.Text = ""
        ComboBox13.Enabled = False
        ComboBox13.BackColor = Color.LightGray
        ComboBox13.Text = "Навесной"
        ComboBox14.Enabled = False
        ComboBox14.BackColor = Color.LightGray
        ComboBox14.Text = "Однофазный"
        TextBox6.Text = "~230"
        TextBox7.Text = "950x400x237"
        PictureBox45.Visible = True
        PictureBox46.Visible = False
        PictureBox55.Visible = False
        PictureBox58.Visible = False
        PictureBox57.Visible = False
        PictureBox56.Visible = False
        GroupBox18.Visible = False
        CheckBox11.Checked = False
        CheckBox14.Checked = False
        CheckBox10.Checked = False
        CheckBox12.Checked = False
        CheckBox13.Checked = False
    End Sub


    ''' <summary>
    ''' Items are cleared before adding, so choosing the indoor option again does not duplicate
    ''' entries. Text stays empty until the user picks, and picture boxes other than PictureBox45
    ''' are left unchanged.
    ''' </summary>
    Private Sub KondBHYTPU()
        ComboBox14.Items.Clear()
        ComboBox14.Text = ""
        ComboBox13.Items.Clear()
        ComboBox13.Text = ""
        TextBox6.Text = ""
        TextBox7.Text = ""

        ComboBox14.Items.Add("Однофазный")
        ComboBox14.Items.Add("Двухфазный")
        ComboBox14.Items.Add("Трехфазный")

        ComboBox13.Items.Add("Навесной")
        ComboBox13.Items.Add("Потолочный")
        ComboBox13.Enabled = True
        ComboBox13.BackColor = Color.White
        ComboBox14.Enabled = True
        ComboBox14.BackColor = Color.White
        PictureBox45.Visible = False
        GroupBox18.Visible = True
    End Sub


    Private Sub TabPage8_Click(sender As Object, e As EventArgs) Handles TabPage8.Click

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)



    End Sub
End Class
