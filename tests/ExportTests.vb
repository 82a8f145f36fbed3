''' <summary>
''' Drives each report export of the wizard and of the fan configurator, through its menu item or
''' its picture button, and reads back what was written. Every save dialog is answered with a path
''' inside a temporary folder that belongs to this test instance. The constructor creates that
''' folder, and Dispose deletes it after dropping the default Form8, Form3 and Form1 instances.
''' ReportTab builds the common starting state: a wizard on its report tab with only the
''' enclosure-suffices box ticked. The missing-template test moves the shipped templates out of the
''' program folder and moves them back in a Finally block.
''' </summary>
Public Class ExportTests
    Implements IDisposable

    ''' <summary>
    ''' The GUID in the folder name keeps files from earlier test instances or earlier runs out of
    ''' this test's folder.
    ''' </summary>
    Private ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "tbalance-tests-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        IO.Directory.CreateDirectory(Folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Assigning Nothing to a My.Forms property disposes that default instance, so the next
        ' access creates a new form. Form3 is dropped too, because the fan configurator tests open
        ' it from Form1.
        Forms.Form8 = Nothing
        Forms.Form3 = Nothing
        Forms.Form1 = Nothing
        IO.Directory.Delete(Folder, True)
    End Sub

    ' The wizard on its report tab: the enclosure suffices for 50 W of power electronics.
    Private Shared Function ReportTab() As Global.tbalance.Form8
        ' At 50 W the default climate enables the enclosure-suffices box (pattern 11000 in
        ' Form8Tests), so CheckBox3 can be ticked. Report then selects TabPage5, which builds the
        ' report text that the exports write.
        Dim w = Form8Tests.Wizard(power:="50")
        w.CheckBox3.Checked = True
        Form8Tests.Report(w)
        Return w
    End Function

    Private Function Saved(export As Action, name As String) As String
        ' The prefix is the number of files already in the folder. The first export in a test is
        ' saved as 0report.xls and the second as 1report.xls, so the two routes in a loop never
        ' overwrite each other's file.
        Dim path = IO.Path.Combine(Folder, IO.Directory.GetFiles(Folder).Length & name)
        ' The export must finish inside this call, because the file is read as soon as the call
        ' returns.
        Answering(export, path)
        Return IO.File.ReadAllText(path)
    End Function

    <Fact>
    Public Sub ExcelExportSavesTheReportUnderTheChosenName()
        Dim w = ReportTab()
        ' Both routes must give the same content. A picture has no PerformClick, so Click raises
        ' its OnClick instead.
        For Each export As Action In {Sub() w.ExcelToolStripMenuItem.PerformClick(), Sub() Click(w.PictureBox31)}
            Dim book = Saved(export, "report.xls")
            Assert.Contains("Для отвода тепла достаточно применяемой оболочки", book)
            Assert.Contains("6) Мощность тепловыделения установленного оборудования 50 Вт", book)
            Assert.Contains(w.RadioButton2.Text, book)
        Next
        ' The report text must go only into the chosen file, so the template in the program folder
        ' must still lack it.
        Assert.DoesNotContain("Для отвода тепла", IO.File.ReadAllText(IO.Path.Combine(Application.StartupPath, "Report.xls")))
    End Sub

    <Fact>
    Public Sub CancellingTheSaveDialogLeavesNoFile()
        Dim w = ReportTab()
        ' With no file name, Answering presses Cancel, and neither export may then write anything.
        Answering(Sub() w.ExcelToolStripMenuItem.PerformClick())
        Answering(Sub() w.WordToolStripMenuItem.PerformClick())
        Assert.Empty(IO.Directory.GetFiles(Folder))
    End Sub

    <Fact>
    Public Sub WordExportSavesTheReportUnderTheChosenName()
        Dim w = ReportTab()
        Dim rtf As Func(Of String, String) = Function(s) String.Concat(s.Select(Function(c) If(AscW(c) > 127, "\u" & AscW(c) & "?", c)))
        For Each export As Action In {Sub() w.WordToolStripMenuItem.PerformClick(), Sub() Click(w.PictureBox59)}
            Dim document = Saved(export, "report.doc")
            ' SaveAs only inserts text before the last closing brace, so the saved file keeps the
            ' template's RTF header.
            Assert.StartsWith("{\rtf1", document)
            Assert.Contains(rtf("Рекомендуемое оборудование VELVELIO:"), document)
            Assert.Contains(rtf(w.Label14.Text), document)
            Assert.Contains(rtf(w.RadioButton2.Text), document)
        Next
    End Sub

    <Fact>
    Public Sub PdfExportSavesTheReportUnderTheChosenName()
        Dim w = ReportTab()
        For Each export As Action In {Sub() w.PdfToolStripMenuItem.PerformClick(), Sub() Click(w.PictureBox60)}
            Assert.StartsWith("%PDF", Saved(export, "report.pdf"))
        Next
    End Sub

    <Fact>
    Public Sub ExportsSayWhenTheTemplateIsMissing()
        Dim w = ReportTab()
        ' Setting 300 W and pressing Button2 creates Form3, whose Button1 is the fourth export
        ' checked below.
        Forms.Form1.TextBox7.Text = "300"
        Forms.Form1.Button2.PerformClick()
        Dim templates = {"Report.xls", "Report.doc"}
        For Each template In templates
            ' With the templates moved out of the program folder, every export fails when it looks
            ' for its template.
            IO.File.Move(IO.Path.Combine(Application.StartupPath, template), IO.Path.Combine(Folder, template))
        Next
        Try
            For Each export As Action In {Sub() w.ExcelToolStripMenuItem.PerformClick(), Sub() w.PdfToolStripMenuItem.PerformClick(), Sub() w.WordToolStripMenuItem.PerformClick(), Sub() Forms.Form3.Button1.PerformClick()}
                ' Each export must raise exactly one message box, and its text must begin with the
                ' export-error prefix. A file name is passed so that any save dialog is answered
                ' with Save rather than Cancel.
                Assert.StartsWith("Ошибка экспорта", Assert.Single(Answering(export, IO.Path.Combine(Folder, "missing"))))
            Next
        Finally
            ' This puts the templates back even when an assertion fails, because later tests read
            ' them from the program folder.
            For Each template In templates
                IO.File.Move(IO.Path.Combine(Folder, template), IO.Path.Combine(Application.StartupPath, template))
            Next
        End Try
    End Sub

    <Fact>
    Public Sub FanConfiguratorExportsItsRecommendation()
        Forms.Form1.Show()
        Forms.Form1.TextBox7.Text = "300"
        Forms.Form1.TextBox1.Text = "Шкаф автоматики"
        Forms.Form1.Button2.PerformClick()
        Dim book = Saved(Sub() Forms.Form3.Button1.PerformClick(), "fans.xls")
        Assert.Contains("R5KVL15230", book)
        ' The markup delimiters make sure 300 appears as a whole cell value and not as part of a
        ' longer number.
        Assert.Contains(">300<", book)
        Assert.Contains("Шкаф автоматики", book)
    End Sub
End Class
