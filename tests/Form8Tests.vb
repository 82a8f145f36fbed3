''' <summary>
''' Drives the enclosure climate wizard through its tabs and checks what it computes and offers.
''' Wizard opens it from the start window, fills every input on the first tabs and selects tab 3,
''' where the wizard checks the inputs and enables the solution boxes. The helpers Fans, Conditioner
''' and Heating each tick one box, select the tab that the box inserts at index 4, and fill that
''' tab's combo boxes. Report selects TabPage5, which builds the report text, so it must come after
''' every choice that should appear there. Offered reads the Enabled states of the five solution
''' boxes as a 0/1 string in a fixed order.
''' </summary>
Public Class Form8Tests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.Form8 = Nothing
        Forms.Form1 = Nothing
    End Sub

    ' Opens the wizard from the start window, fills every input and enters the solution tab.
    Friend Shared Function Wizard(Optional ambientMax As Integer = 35, Optional ambientMin As Integer = -10, Optional insideMin As Integer = 10, Optional insideMax As Integer = 40, Optional power As String = "500", Optional material As Integer = 0, Optional installation As Integer = 0, Optional size As String = "1200 600 400", Optional altitude As Integer = 0) As Global.tbalance.Form8
        ' Several tests call Wizard more than once, so a wizard left by an earlier call is dropped
        ' and each call gets a new form.
        Forms.Form8 = Nothing
        Forms.Form1.Show()
        ' Button1 shows the wizard as the default Form8 instance, which is read back from My.Forms
        ' on the next line.
        Forms.Form1.Button1.PerformClick()
        Dim w = Forms.Form8
        ' The size is three numbers separated by spaces, in mm. "1200 600 400" puts 1200, 600 and
        ' 400 into TextBox1, TextBox2 and TextBox3, in the order that Label14 prints them.
        Dim hwd = size.Split(" "c)
        w.TextBox1.Text = hwd(0)
        w.TextBox2.Text = hwd(1)
        w.TextBox3.Text = hwd(2)
        w.ComboBox1.SelectedIndex = material
        ' Index 0 is the default installation. Index 6 is the in-a-row, against-a-wall case used
        ' by the material test.
        w.ListView1.Items(installation).Selected = True
        w.ListView1.Items(installation).Focused = True
        ' The track bar values are degrees Celsius and appear unchanged on the report lines: 35
        ' and -10 for the ambient range, 10 and 40 for the inside range.
        w.TrackBar1.Value = ambientMax
        w.TrackBar3.Value = ambientMin
        w.TrackBar4.Value = insideMin
        w.TrackBar5.Value = insideMax
        w.TextBox5.Text = "12"
        ' Index 0 is reported as 0–100 m. Index 4 is the 750–1000 m band that raises the airflow.
        w.ComboBox5.SelectedIndex = altitude
        w.RadioButton2.Checked = True
        ' The power is filled last. An empty string here triggers the incomplete-inputs message
        ' when tab 3 is selected.
        w.TextBox4.Text = power
        ' With a missing input, the wizard shows a message and returns to tab 0 instead of staying
        ' on tab 3.
        w.TabControl1.SelectedIndex = 3
        Return w
    End Function

    ' Which of the solution boxes (enclosure suffices, heating, heat exchanger, conditioner, fans) are enabled.
    Private Shared Function Offered(w As Global.tbalance.Form8) As String
        ' With the order given above, "01011" means heating, conditioner and fans are offered,
        ' while enclosure-only and heat exchanger are not.
        Return String.Concat({w.CheckBox3, w.CheckBox4, w.CheckBox5, w.CheckBox6, w.CheckBox7}.Select(Function(c) If(c.Enabled, "1", "0")))
    End Function

    Friend Shared Function Report(w As Global.tbalance.Form8) As String
        ' Selecting this tab fills RichTextBox1, so the text reflects only the choices made before
        ' this call.
        w.TabControl1.SelectedTab = w.TabPage5
        Return w.RichTextBox1.Text
    End Function

    Private Shared Function Fans(w As Global.tbalance.Form8) As Global.tbalance.Form8
        ' Ticking the box inserts TabPage7, which is then selected before its combo boxes are set.
        w.CheckBox7.Checked = True
        w.TabControl1.SelectedTab = w.TabPage7
        w.ComboBox9.Text = "Сбоку"
        w.ComboBox10.Text = "Стандартное"
        w.ComboBox11.Text = "230 AC"
        Return w
    End Function

    Private Shared Function Conditioner(w As Global.tbalance.Form8) As Global.tbalance.Form8
        w.CheckBox6.Checked = True
        w.TabControl1.SelectedTab = w.TabPage8
        ' A single-line If makes every statement after the colons conditional. When ComboBox3 is
        ' disabled for the outdoor unit, ComboBox13 and ComboBox14 are therefore also left as they
        ' are.
        If w.ComboBox3.Enabled Then w.ComboBox3.Text = "IP34 (indoor)" : w.ComboBox13.Text = "Навесной" : w.ComboBox14.Text = "Однофазный"
        Return w
    End Function

    Private Shared Function Heating(w As Global.tbalance.Form8, mode As String) As Global.tbalance.Form8
        w.CheckBox4.Checked = True
        w.TabControl1.SelectedTab = w.TabPage6
        ' An empty mode leaves the heating mode unchosen, which the report-tab test uses.
        w.ComboBox2.Text = mode
        w.ComboBox12.Text = "230 AC"
        Return w
    End Function

    <Fact>
    Public Sub SolutionTabComputesFromTheInputsAndEnablesTheBoxesTheRulesCallFor()
        Dim w = Wizard()
        Assert.Equal(3, w.TabControl1.SelectedIndex)
        ' The defaults (500 W, -10 to 35 outside, 10 to 40 inside) offer heating, conditioner and
        ' fans.
        Assert.Equal("01011", Offered(w))
        Assert.Equal(w.RadioButton2.Text, w.oboryd)
        ' Clicking the picture next to RadioButton1 checks that button, and oboryd follows the
        ' choice.
        Click(w.PictureBox8)
        Assert.True(w.RadioButton1.Checked)
        Assert.Equal(w.RadioButton1.Text, w.oboryd)
        ' Label5 follows TrackBar1 as soon as its value changes, without re-entering the tab.
        w.TrackBar1.Value = -5
        Assert.Equal("-5", w.Label5.Text)
    End Sub

    <Fact>
    Public Sub SolutionBoxesFollowTheClimateAndTheHeat()
        ' Decoded by Offered: 50 W offers enclosure-only and heating; ambientMin 15 leaves
        ' conditioner and fans; insideMax 55 gives heating and fans; insideMax 30 gives heating
        ' and conditioner.
        Assert.Equal("11000", Offered(Wizard(power:="50")))
        Assert.Equal("00011", Offered(Wizard(ambientMin:=15)))
        Assert.Equal("01001", Offered(Wizard(insideMax:=55)))
        Assert.Equal("01010", Offered(Wizard(insideMax:=30)))
    End Sub

    <Fact>
    Public Sub MaterialAndInstallationSetTheHeatTheWallsGiveOff()
        ' 2000 x 800 x 600 mm free-standing: S = 6 m2; in a row against a wall under a roof: S = 4 m2
        Assert.True(Wizard(material:=2, size:="2000 800 600", power:="300").CheckBox3.Enabled)
        ' Installation 6 cuts the wall area from 6 to 4 m2, and the smaller area no longer carries
        ' off 300 W.
        Assert.False(Wizard(material:=2, size:="2000 800 600", power:="300", installation:=6).CheckBox3.Enabled)
        ' Material 3 on the same 6 m2 also fails to carry off 300 W, while material 2 succeeds.
        Assert.False(Wizard(material:=3, size:="2000 800 600", power:="300").CheckBox3.Enabled)
    End Sub

    <Fact>
    Public Sub IncompleteInputsGiveTheMessageAndReturnToTheFirstTab()
        Dim w As Global.tbalance.Form8 = Nothing
        ' w is assigned inside the lambda because Wizard must run while Answering's timer is
        ' active, so that the message box gets answered.
        Assert.Equal({"Пожалуйста заполните все параметры"}, Answering(Sub() w = Wizard(power:="")))
        Assert.Equal(0, w.TabControl1.SelectedIndex)
        ' No solution was chosen, so only the four fixed tabs are present.
        Assert.Equal(4, w.TabControl1.TabCount)
    End Sub

    <Fact>
    Public Sub FansPutTheFanAndItsAccessoriesIntoTheReport()
        Dim w = Fans(Wizard())
        ' The fans tab is inserted right after the solution tab.
        Assert.Same(w.TabPage7, w.TabControl1.TabPages(4))
        Assert.Equal({"Стандартное", "ЭМС"}, w.ComboBox10.Items.Cast(Of String)())
        w.CheckBox8.Checked = True
        w.CheckBox9.Checked = True
        w.ComboBox16.Text = "Стандартный NO – для вентиляции"
        ' V = 500 W * 3.1 / 5 K = 310 m3/h
        Dim text = Report(w)
        Assert.Contains("R5KV20230", text)
        Assert.Contains("2шт. R5CK20", text)
        Assert.Contains("R5KVF20", text)
        Assert.Contains("R5THV2", text)
    End Sub

    <Fact>
    Public Sub FanBandsAndAltitudeSetTheAirflow()
        ' 2000 W over 31 K: V = 200 m3/h is the top of the 200/220 fan's band, 2010 W is past it
        Assert.StartsWith(vbNewLine & "R5KVL15230", Report(Fans(Wizard(ambientMax:=10, insideMax:=41, power:="2000"))))
        Assert.StartsWith(vbNewLine & "R5KV15230", Report(Fans(Wizard(ambientMax:=10, insideMax:=41, power:="2010"))))
        ' 750–1000 m raises 330 W from 205 to 231 m3/h
        Assert.Contains("R5KV20230", Report(Fans(Wizard(power:="330", altitude:=4))))
        ' 2000 W over 5 K: V = 1240 m3/h takes two 710/800 EMC fans
        Dim emc = Fans(Wizard(power:="2000"))
        ' Switching to EMC after the tab is filled is enough, because Report recomputes when the
        ' report tab is selected.
        emc.ComboBox10.Text = "ЭМС"
        Assert.Contains("2шт. R5KVL202301", Report(emc))
    End Sub

    <Fact>
    Public Sub ConditionerPutsTheUnitAndItsAccessoriesIntoTheReport()
        ' Pc = 6 * 2 m2 * 5 K + 440 W = 500 W
        Dim w = Conditioner(Wizard(ambientMin:=15, insideMin:=20, insideMax:=30, power:="440"))
        ' Like the fans tab, the conditioner tab is inserted at index 4.
        Assert.Same(w.TabPage8, w.TabControl1.TabPages(4))
        Assert.True(w.Label56.Visible)
        w.CheckBox11.Checked = True
        w.CheckBox10.Checked = True
        Dim text = Report(w)
        Assert.StartsWith("R5KLM05021LT", text)
        Assert.Equal("~230", w.TextBox6.Text)
        Assert.Contains("R5KLMFA1", text)
        Assert.Contains("R5KLMDI1", text)
        ' one watt more takes the next unit
        Assert.StartsWith("R5KLM08021LT", Report(Conditioner(Wizard(ambientMin:=15, insideMin:=20, insideMax:=30, power:="441"))))
    End Sub

    <Fact>
    Public Sub ColdAmbientTakesTheOutdoorConditioner()
        Dim w = Conditioner(Wizard(ambientMin:=5, insideMin:=20, insideMax:=30))
        ' With ambientMin 5 the indoor unit is not offered. ComboBox3 is disabled and already
        ' fixed to the outdoor rating.
        Assert.False(w.ComboBox3.Enabled)
        Assert.Equal("IP56 (outdoor)", w.ComboBox3.Text)
        Assert.Contains("R5KLM10021LO", Report(w))
    End Sub

    <Fact>
    Public Sub HeatingPutsTheHeaterAndItsAccessoriesIntoTheReport()
        ' Ph = 6 * 2 m2 * 20 K = 240 W
        Dim w = Heating(Wizard(), "Периодический")
        ' The heating tab also takes index 4.
        Assert.Same(w.TabPage6, w.TabControl1.TabPages(4))
        Assert.True(w.RadioButton5.Checked)
        ' Once heating is chosen, the heat-exchanger box is disabled.
        Assert.False(w.CheckBox5.Enabled)
        w.ComboBox6.Text = "Стандартный NC – для обогрева"
        w.ComboBox7.Text = "Стандартный NO/NC"
        Assert.True(w.PictureBox42.Visible)
        w.ComboBox8.Text = "Утеплитель"
        Dim text = Report(w)
        Assert.Contains("R5FSHT250", text)
        Assert.Contains("R5THR2", text)
        Assert.Contains("R5MUH01", text)
        Assert.Contains("R5THP1001", text)
        w.CheckBox4.Checked = False
        ' Unticking the box removes the heating tab again.
        Assert.DoesNotContain(w.TabPage6, w.TabControl1.TabPages.Cast(Of TabPage)())
    End Sub

    <Fact>
    Public Sub HeaterBandsFollowTheModeAndTheHeat()
        ' continuous: Ph = 6 * 2 m2 * 30 K - Wq
        Assert.Contains("R5FSHT250", Report(Heating(Wizard(ambientMin:=-20, power:="110"), "Постоянный")))
        ' 360 − 110 = 250 W is the top of the smaller heater's band, and 360 − 109 = 251 W takes
        ' the next heater.
        Assert.Contains("R5FSHT500", Report(Heating(Wizard(ambientMin:=-20, power:="109"), "Постоянный")))
        ' 360 W is more than a heater with a terminal block gives
        Dim w = Heating(Wizard(ambientMin:=-20), "Периодический")
        ' Checking RadioButton7 is refused: the message appears and RadioButton5 is checked again.
        Assert.Equal({"Для данной мощности рекомендуется применять обогреватели с встроенным вентилятором"}, Answering(Sub() w.RadioButton7.Checked = True))
        Assert.True(w.RadioButton5.Checked)
    End Sub

    <Fact>
    Public Sub EnclosureSufficesPutsItsNoteIntoTheReport()
        Dim w = Wizard(power:="50")
        w.CheckBox3.Checked = True
        Assert.Contains("Для отвода тепла достаточно применяемой оболочки", Report(w))
    End Sub

    <Fact>
    Public Sub ReportTabShowsTheParameterLinesAndEnablesExport()
        ' An empty mode still adds the heating tab, which is enough to reach the report tab and
        ' check its parameter labels.
        Dim w = Heating(Wizard(), "")
        Report(w)
        ' Reaching the report tab enables the export menu.
        Assert.True(w.ЭкспортОтчетаToolStripMenuItem.Enabled)
        Assert.Equal("1) Материал - Окрашенная сталь", w.Label36.Text)
        Assert.Equal("    (В х Ш х Г) 1200 x 600 x 400 мм", w.Label14.Text)
        Assert.Equal("2) Установка - " & w.ListView1.Items(0).Text, w.Label41.Text)
        Assert.Equal("3) Max t окр. среды 35 °C", w.Label42.Text)
        Assert.Equal("    Min t окр. среды -10 °C", w.Label43.Text)
        Assert.Equal("4) Max t внутри шкафа 40 °C", w.Label45.Text)
        Assert.Equal("    Min t внутри шкафа 10 °C", w.Label46.Text)
        Assert.Equal("6) Мощность тепловыделения установленного оборудования 500 Вт", w.Label48.Text)
        Assert.Equal("7) Высота установки над уровнем моря 0–100 м", w.Label49.Text)
        ' Unticking the only solution removes its tab and disables export again.
        w.CheckBox4.Checked = False
        Assert.Equal(4, w.TabControl1.TabCount)
        Assert.False(w.ЭкспортОтчетаToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub TabArrowsStepThroughTheTabs()
        Dim w = Wizard()
        w.TabControl1.SelectedIndex = 0
        ' The three forward arrows each step one tab from 0 to 3, and the three back arrows then
        ' step back to 0.
        For Each arrow In {w.PictureBox47, w.PictureBox49, w.PictureBox51}
            Dim before = w.TabControl1.SelectedIndex
            Click(arrow)
            Assert.Equal(before + 1, w.TabControl1.SelectedIndex)
        Next
        For Each arrow In {w.PictureBox52, w.PictureBox50, w.PictureBox48}
            Dim before = w.TabControl1.SelectedIndex
            Click(arrow)
            Assert.Equal(before - 1, w.TabControl1.SelectedIndex)
        Next
    End Sub

    <Fact>
    Public Sub MenusOpenTheReferenceWindows()
        Dim w = Wizard()
        w.ВыборСеченияМедныхШинToolStripMenuItem.PerformClick()
        w.ВоздушныйПотокВентиляторовToolStripMenuItem.PerformClick()
        w.ЭлСхемыАксессуаровКонтроляМикроклиматаToolStripMenuItem.PerformClick()
        w.ToolStripButton1.PerformClick()
        Assert.True(Forms.Form4.Visible And Forms.Form6.Visible And Forms.Form7.Visible And Forms.Form5.Visible)
        Assert.Equal("О программе", Forms.Form5.Text)
        ' Form6 is dropped so that the assert below sees the window opened by Form3's PictureBox2
        ' and not the one the menu opened.
        Forms.Form6 = Nothing
        Forms.Form1.TextBox7.Text = "300"
        Forms.Form1.Button2.PerformClick()
        Click(Forms.Form3.PictureBox2)
        Assert.True(Forms.Form6.Visible)
        ' Dispose resets only Form8 and Form1, so the reference forms are dropped here.
        Forms.Form3 = Nothing : Forms.Form4 = Nothing : Forms.Form5 = Nothing : Forms.Form6 = Nothing : Forms.Form7 = Nothing
    End Sub

    <Fact>
    Public Sub DatabaseEditorHandsBaza1a1ToTheSystem()
        Dim w = Wizard()
        Assert.True(IO.File.Exists(IO.Path.Combine(Application.StartupPath, "BAZA1a1.xls")))
        ' Mono cannot shell-open a document: the call reaches Process.Start, which refuses it
        Assert.IsType(Of ComponentModel.Win32Exception)(Record.Exception(Sub() w.РедакторБДToolStripMenuItem.PerformClick()))
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgram()
        Dim w = Wizard()
        w.ВыходToolStripMenuItem.PerformClick()
        ' The exit menu item disposes the wizard.
        Assert.True(w.IsDisposed)
        ' a dialog takes the quit message that Application.Exit posts, which would end the next test's dialogs at once
        Answering(Sub() MsgBox(""))
    End Sub
End Class
