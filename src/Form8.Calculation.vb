' Sizes a climate-control solution for an electrical enclosure. Enclosure dimensions, mounting
' position, material, inside and outside temperature limits and the equipment heat load Wq are
' entered on the first tabs. Selecting tab 3 validates those inputs and runs RAC4ET, which fills
' the shared form fields S, dT, dTmin, dTkond, Wo and V; the same fields later feed Pc and Ph1.
' viborRESHENIA then enables only the option check boxes whose conditions hold. Checking an option
' tests a capacity limit and inserts that option's tab page at index 4, and the combo boxes on
' those pages pick pictures and article strings from the shared values, so k from ComboBox1 and
' RAC4ET must run before any option handler.
Partial Public Class Form8
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Recomputes everything from the current inputs and then sets which option boxes may be used.
    ''' When a box is disabled it is also unchecked, and that raises its CheckedChanged handler,
    ''' which removes the tab page it had inserted.
    ''' </summary>
    Private Sub viborRESHENIA()
        RAC4ET()
        PodborParametrovKondeya()
        If dT > 0 And Wq < 7200 And V > 0 And Wo < Wq Then CheckBox7.Enabled = True
        If dT <= 0 Or Wq >= 7200 Or V <= 0 Or Wo >= Wq Then CheckBox7.Enabled = False : CheckBox7.Checked = False
        ' CheckBox3 is offered only when the passive heat transfer Wo is at least the load Wq,
        ' which is the reverse of the last condition for CheckBox7.
        If Not (Wo < Wq) Then CheckBox3.Enabled = True
        If Wo < Wq Then CheckBox3.Enabled = False : CheckBox3.Checked = False
        ' CheckBox4 is offered only when the lowest outside temperature TBmin is below the lowest
        ' allowed inside temperature TOmin, that is, when dTmin is positive.
        If TBmin < TOmin Then CheckBox4.Enabled = True
        If TBmin >= TOmin Or TBmin = TOmin Then CheckBox4.Enabled = False : CheckBox4.Checked = False
        ' CheckBox5 stays enabled only when neither of the boxes tested on these two lines is
        ' enabled.
        If CheckBox4.Enabled = True Then CheckBox5.Enabled = False : CheckBox5.Checked = False
        If CheckBox6.Enabled = True Then CheckBox5.Enabled = False : CheckBox5.Checked = False

    End Sub

    Private Sub TabControl1_Selected(sender As Object, e As TabControlEventArgs) Handles TabControl1.Selected
        perehodKresheniu()
    End Sub

    ''' <summary>
    ''' Runs each time a tab is selected, but does work only for tab index 3.
    ''' </summary>
    Private Sub perehodKresheniu()
        ' Validation must come first, because viborRESHENIA reads ListView1.FocusedItem and
        ' converts the text boxes to numbers.
        If TabControl1.SelectedIndex = 3 Then ProverkaZapolnenia()
        If TabControl1.SelectedIndex = 3 And proverka = True Then viborRESHENIA()
        ' Selecting tab 0 raises Selected again, and since the index is no longer 3 that second
        ' pass does nothing.
        If TabControl1.SelectedIndex = 3 And proverka = False Then MsgBox("Пожалуйста заполните все параметры") : TabControl1.SelectedIndex = 0
    End Sub

    Private Sub ProverkaZapolnenia()
        ' The focused-item test is required because RAC4ET reads FocusedItem.Index and would fail
        ' on Nothing. IsNumeric on TextBox1 to TextBox4 makes the implicit string-to-number
        ' assignments in RAC4ET succeed.
        proverka = IsNumeric(TextBox1.Text) And IsNumeric(TextBox2.Text) And IsNumeric(TextBox3.Text) And IsNumeric(TextBox4.Text) And TextBox5.Text <> "" And ComboBox1.Text <> "" And ComboBox5.Text <> "" And Not ListView1.FocusedItem Is Nothing
    End Sub

    ''' <summary>
    ''' Converts the inputs into the shared calculation fields in a fixed order. S needs the
    ''' dimensions, Wo needs k, S and dT, and V needs Wq, f and dT, so moving a step earlier would
    ''' use stale values.
    ''' </summary>
    Private Sub RAC4ET()
        ' The dimensions are taken in millimetres and divided by 1000 below.
        H = TextBox1.Text
        W = TextBox2.Text
        D = TextBox3.Text
        ' Эффективная поверхность оболочки по МЭК 60890, м2, для способа установки из ListView1
        Dim Hm As Double = H / 1000, Wm As Double = W / 1000, Dm As Double = D / 1000
        ' Example for index 0 with H=2000, W=800, D=600: Hm=2, Wm=0.8, Dm=0.6, so S = 1.8·2·1.4 +
        ' 1.4·0.48 = 5.712 m². An index outside 0 to 6 leaves S at its previous value.
        If ListView1.FocusedItem.Index = 0 Then S = 1.8 * Hm * (Wm + Dm) + 1.4 * Wm * Dm
        If ListView1.FocusedItem.Index = 1 Then S = 1.4 * Wm * (Hm + Dm) + 1.8 * Dm * Hm
        If ListView1.FocusedItem.Index = 2 Then S = 1.4 * Dm * (Hm + Wm) + 1.8 * Wm * Hm
        If ListView1.FocusedItem.Index = 3 Then S = 1.4 * Hm * (Wm + Dm) + 1.4 * Wm * Dm
        If ListView1.FocusedItem.Index = 4 Then S = 1.8 * Wm * Hm + 1.4 * Wm * Dm + Dm * Hm
        If ListView1.FocusedItem.Index = 5 Then S = 1.4 * Wm * (Hm + Dm) + Dm * Hm
        If ListView1.FocusedItem.Index = 6 Then S = 1.4 * Wm * Hm + 0.7 * Wm * Dm + Dm * Hm
        ' The four temperature limits come straight from the track bars: TBmax and TBmin are
        ' outside limits, TOmax and TOmin are inside limits.
        TBmax = TrackBar1.Value
        TBmin = TrackBar3.Value
        TOmin = TrackBar4.Value
        TOmax = TrackBar5.Value
        ' dT is positive when the outside maximum is below the allowed inside maximum. dTkond is
        ' always -dT.
        dT = TOmax - TBmax
        dTmin = TOmin - TBmin
        dTkond = TBmax - TOmax
        Wq = TextBox4.Text
        ' Continuing the example with k=5.5, TBmax=35 and TOmax=45: dT=10, so Wo = 5.5·5.712·10 ≈
        ' 314 W.
        Wo = k * S * dT
        ' Text that matches none of the five ranges leaves f unchanged from the last run.
        If ComboBox5.Text = "0–100" Then f = 3.1
        If ComboBox5.Text = "100–250" Then f = 3.2
        If ComboBox5.Text = "250–500" Then f = 3.3
        If ComboBox5.Text = "500–750" Then f = 3.4
        If ComboBox5.Text = "750–1000" Then f = 3.5
        ' The reset keeps a stale airflow from surviving when dT is not positive. The division in
        ' VventC4utatb is reached only for dT > 0. With Wq=500 and f=3.1 the example gives V =
        ' 1550/10 = 155.
        V = 0
        If dT > 0 Then VventC4utatb()
    End Sub


    Private Sub CheckBox7_CheckedChanged_1(sender As Object, e As EventArgs) Handles CheckBox7.CheckedChanged
        ' V is recomputed before any test below, so the limits use the current inputs. Without a
        ' positive dT it keeps the 0 that RAC4ET gave it.
        DobavitbListOt4eta()
        If dT > 0 Then VventC4utatb()
        ' Accepted only up to V = 1500. The page is inserted at index 4, directly after the
        ' results tab at index 3.
        If CheckBox7.Checked = True And V <= 1500 Then CheckBox6.Enabled = False : PictureBox28.Visible = True : PictureBox28.BringToFront() : TabControl1.TabPages.Insert(4, TabPage7)
        If CheckBox7.Checked = True And V > 1500 Then MsgBox("Для данной мощности тепловыделения оборудования решение отсутствует, обратитесь в отдел техподдержки VELVELIO") : CheckBox7.Checked = False
        If CheckBox7.Checked = False Then CheckBox6.Enabled = True : PictureBox28.Visible = False : TabControl1.TabPages.Remove(TabPage7)
    End Sub

    ''' <summary>
    ''' Pc is recomputed before the limit test so that the test uses the current dTkond and Wq.
    ''' </summary>
    Private Sub CheckBox6_CheckedChanged_1(sender As Object, e As EventArgs) Handles CheckBox6.CheckedChanged
        DobavitbListOt4eta()
        PkondC4utatb()
        ' And binds tighter than Or, so this reads as (checked, Pc ≤ 2000, -50 ≤ TBmin < 10) Or
        ' (checked, Pc ≤ 4000, 10 ≤ TBmin < 50). For example, Pc=3000 is accepted with TBmin=20
        ' and rejected with TBmin=5.
        If CheckBox6.Checked = True And Pc <= 2000 And TBmin >= -50 And TBmin < 10 Or CheckBox6.Checked = True And Pc <= 4000 And TBmin >= 10 And TBmin < 50 Then CheckBox7.Enabled = False : PictureBox27.Visible = True : PictureBox27.BringToFront() : TabControl1.TabPages.Insert(4, TabPage8)
        If CheckBox6.Checked = True And Pc > 2000 And TBmin >= -50 And TBmin < 10 Or CheckBox6.Checked = True And Pc > 4000 And TBmin >= 10 And TBmin < 50 Then MsgBox("Для данной мощности тепловыделения оборудования решение отсутствует, обратитесь в отдел техподдержки VELVELIO") : CheckBox6.Checked = False
        If CheckBox6.Checked = False Then PictureBox27.Visible = False : TabControl1.TabPages.Remove(TabPage8)
        ' Uses the same conditions as viborRESHENIA, so CheckBox7 becomes available again only if
        ' it would have been offered originally.
        If dT > 0 And Wq < 7200 And V > 0 And Wo < Wq And CheckBox6.Checked = False Then CheckBox7.Enabled = True
        If CheckBox6.Checked = True Then CheckBox5.Checked = False : CheckBox5.Enabled = False
        If CheckBox6.Checked = False And CheckBox4.Checked = False Then CheckBox5.Enabled = True
    End Sub

    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked = True Then PictureBox29.Visible = True : PictureBox29.BringToFront()
        If CheckBox5.Checked = False Then PictureBox29.Visible = False
    End Sub

    ''' <summary>
    ''' Heating power from the minimum temperature difference. With k=5.5, S=5.712 and dTmin=30, Ph1
    ''' ≈ 942 W for "Периодический" and 942 - Wq for "Постоянный". Any other text leaves Ph1
    ''' unchanged.
    ''' </summary>
    Private Sub Wpe4uC4utatb()
        If ComboBox2.Text = "Периодический" Then
            Ph1 = k * S * dTmin
        End If

        If ComboBox2.Text = "Постоянный" Then
            Ph1 = k * S * dTmin - Wq
        End If

    End Sub

    Private Sub VventC4utatb()
        ' Airflow rises with load and falls with the allowed temperature rise. Doubling dT from 10
        ' to 20 halves V in the example from 155 to 77.5.
        V = (Wq * f) / dT
    End Sub

    Private Sub PkondC4utatb()
        ' Because dTkond = -dT, this equals Wq - Wo. In the example 500 - 314 gives Pc ≈ 186 W.
        Pc = k * S * dTkond + Wq
    End Sub

    ''' <summary>
    ''' Every change of ComboBox2 resets the choice to RadioButton5.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        RadioButton5.Checked = True
        Wpe4uC4utatb()
        ViborKartinkiPe4i()
        ViborArtPe4()
    End Sub

    Private Sub ViborKartinkiPe4i()
        ' RadioButton7 switches pictures only when Ph1 < 300; otherwise the previous visibility
        ' stays. For RadioButton5 the split is at 1000: Ph1=1000 shows PictureBox33 and 1000.1
        ' shows PictureBox35.
        If RadioButton7.Checked = True And Ph1 < 300 Then PictureBox32.Visible = True : PictureBox33.Visible = False : PictureBox34.Visible = False : PictureBox35.Visible = False
        If RadioButton5.Checked = True And Ph1 <= 1000 Then PictureBox32.Visible = False : PictureBox33.Visible = True : PictureBox34.Visible = False : PictureBox35.Visible = False
        If RadioButton5.Checked = True And Ph1 > 1000 Then PictureBox32.Visible = False : PictureBox33.Visible = False : PictureBox34.Visible = False : PictureBox35.Visible = True
        If RadioButton6.Checked = True Then PictureBox32.Visible = False : PictureBox33.Visible = False : PictureBox34.Visible = True : PictureBox35.Visible = False
    End Sub

    Private Sub ViborKartinkiTermoctat()
        ' Each known text shows at most one of PictureBox36 to PictureBox41. The +35 and +50
        ' options share PictureBox39, and the empty text and "не требуется" hide all six.
        If ComboBox6.Text = "Стандартный NC – для обогрева" Then PictureBox36.Visible = False : PictureBox37.Visible = True : PictureBox38.Visible = False : PictureBox39.Visible = False : PictureBox40.Visible = False : PictureBox41.Visible = False
        If ComboBox6.Text = "Стандартный NO – для вентиляции" Then PictureBox36.Visible = True : PictureBox37.Visible = False : PictureBox38.Visible = False : PictureBox39.Visible = False : PictureBox40.Visible = False : PictureBox41.Visible = False
        If ComboBox6.Text = "Сдвоенный NO + NC" Then PictureBox36.Visible = False : PictureBox37.Visible = False : PictureBox38.Visible = True : PictureBox39.Visible = False : PictureBox40.Visible = False : PictureBox41.Visible = False
        If ComboBox6.Text = "С фиксированной установкой +5 °С, NC" Then PictureBox36.Visible = False : PictureBox37.Visible = False : PictureBox38.Visible = False : PictureBox39.Visible = False : PictureBox40.Visible = True : PictureBox41.Visible = False
        If ComboBox6.Text = "С фиксированной установкой +35 °С, NO" Then PictureBox36.Visible = False : PictureBox37.Visible = False : PictureBox38.Visible = False : PictureBox39.Visible = True : PictureBox40.Visible = False : PictureBox41.Visible = False
        If ComboBox6.Text = "С фиксированной установкой +50 °С, NO" Then PictureBox36.Visible = False : PictureBox37.Visible = False : PictureBox38.Visible = False : PictureBox39.Visible = True : PictureBox40.Visible = False : PictureBox41.Visible = False
        If ComboBox6.Text = "Гигротерм NO/NC" Then PictureBox36.Visible = False : PictureBox37.Visible = False : PictureBox38.Visible = False : PictureBox39.Visible = False : PictureBox40.Visible = False : PictureBox41.Visible = True
        If ComboBox6.Text = "" Then PictureBox36.Visible = False : PictureBox37.Visible = False : PictureBox38.Visible = False : PictureBox39.Visible = False : PictureBox40.Visible = False : PictureBox41.Visible = False
        If ComboBox6.Text = "не требуется" Then PictureBox36.Visible = False : PictureBox37.Visible = False : PictureBox38.Visible = False : PictureBox39.Visible = False : PictureBox40.Visible = False : PictureBox41.Visible = False
    End Sub

    Private Sub ViborKartinkiGigrostat()
        If ComboBox7.Text = "Стандартный NO/NC" Then PictureBox41.Visible = False : PictureBox42.Visible = True
        If ComboBox7.Text = "Гигротерм NO/NC" Then PictureBox41.Visible = True : PictureBox42.Visible = False
        If ComboBox7.Text = "" Then PictureBox41.Visible = False : PictureBox42.Visible = False
        If ComboBox7.Text = "не требуется" Then PictureBox41.Visible = False : PictureBox42.Visible = False
    End Sub

    ''' <summary>
    ''' ComboBox7 is reset on every change so that a humidity choice never carries over from a
    ''' previous selection.
    ''' </summary>
    Private Sub ComboBox6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox6.SelectedIndexChanged
        ViborKartinkiTermoctat()
        ComboBox7.Enabled = True
        ComboBox7.BackColor = Color.White
        ComboBox7.Text = ""
        ' This option locks ComboBox7. PictureBox41 is also driven by ViborKartinkiGigrostat, so
        ' both handlers share it.
        If ComboBox6.Text = "Гигротерм NO/NC" Then ComboBox7.Enabled = False : ComboBox7.BackColor = Color.LightGray : ComboBox7.Text = "не требуется"
    End Sub

    ''' <summary>
    ''' Both lists are cleared before they are refilled, so repeated selections do not pile up
    ''' duplicate items. V comes from the most recent airflow calculation, and a V outside every
    ''' band leaves both lists empty.
    ''' </summary>
    Private Sub ComboBox9_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox9.SelectedIndexChanged
        ComboBox10.Items.Clear()
        ComboBox10.Text = ""
        ComboBox11.Items.Clear()
        ComboBox11.Text = ""
        ' For top mounting, airflow up to 420 offers 230 AC and 115 AC; above 420 and below 1500
        ' only 230 AC is offered.
        If ComboBox9.Text = "Сверху" And V > 0 And V <= 420 Then PictureBox43.Visible = True : PictureBox44.Visible = False : ComboBox10.Items.Add("Стандартное") : ComboBox11.Items.Add("230 AC") : ComboBox11.Items.Add("115 AC") : GroupBox17.Visible = False
        If ComboBox9.Text = "Сверху" And V > 420 And V < 1500 Then PictureBox43.Visible = True : PictureBox44.Visible = False : ComboBox10.Items.Add("Стандартное") : ComboBox11.Items.Add("230 AC") : GroupBox17.Visible = False
        ' Side mounting adds the "ЭМС" variant and, up to V = 460, the two DC voltages. From 460
        ' to 1420 only the AC voltages remain.
        If ComboBox9.Text = "Сбоку" And V > 0 And V <= 460 Then PictureBox43.Visible = False : PictureBox44.Visible = True : ComboBox10.Items.Add("Стандартное") : ComboBox10.Items.Add("ЭМС") : ComboBox11.Items.Add("230 AC") : ComboBox11.Items.Add("115 AC") : ComboBox11.Items.Add("48 DC") : ComboBox11.Items.Add("24 DC") : GroupBox17.Visible = True
        If ComboBox9.Text = "Сбоку" And V > 460 And V <= 1420 Then PictureBox43.Visible = False : PictureBox44.Visible = True : ComboBox10.Items.Add("Стандартное") : ComboBox10.Items.Add("ЭМС") : ComboBox11.Items.Add("230 AC") : ComboBox11.Items.Add("115 AC") : GroupBox17.Visible = True
    End Sub

    Private Sub CheckBox8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox8.CheckedChanged
        ' CheckBox8 and CheckBox9 each show their own picture and hide the other's, so the picture
        ' for the last box checked wins.
        If CheckBox8.Checked = True Then PictureBox54.Visible = True : PictureBox53.Visible = False
        If CheckBox8.Checked = False Then PictureBox54.Visible = False
    End Sub

    Private Sub CheckBox9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox9.CheckedChanged
        If CheckBox9.Checked = True Then PictureBox54.Visible = False : PictureBox53.Visible = True
        If CheckBox9.Checked = False Then PictureBox53.Visible = False
    End Sub

    Private Sub CheckBox11_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox11.CheckedChanged
        ' CheckBox11 and CheckBox14 both show PictureBox55. Unchecking any of the five boxes in
        ' this group hides all four pictures, even if another box in the group is still checked.
        If CheckBox11.Checked Then PictureBox55.Visible = True : PictureBox56.Visible = False : PictureBox57.Visible = False : PictureBox58.Visible = False
        If CheckBox11.Checked = False Then PictureBox55.Visible = False : PictureBox56.Visible = False : PictureBox57.Visible = False : PictureBox58.Visible = False
    End Sub

    Private Sub CheckBox14_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox14.CheckedChanged
        If CheckBox14.Checked Then PictureBox55.Visible = True : PictureBox56.Visible = False : PictureBox57.Visible = False : PictureBox58.Visible = False
        If CheckBox14.Checked = False Then PictureBox55.Visible = False : PictureBox56.Visible = False : PictureBox57.Visible = False : PictureBox58.Visible = False
    End Sub

    Private Sub CheckBox10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox10.CheckedChanged
        If CheckBox10.Checked Then PictureBox55.Visible = False : PictureBox56.Visible = True : PictureBox57.Visible = False : PictureBox58.Visible = False
        If CheckBox10.Checked = False Then PictureBox55.Visible = False : PictureBox56.Visible = False : PictureBox57.Visible = False : PictureBox58.Visible = False
    End Sub


    Private Sub CheckBox12_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox12.CheckedChanged
        If CheckBox12.Checked Then PictureBox55.Visible = False : PictureBox56.Visible = False : PictureBox57.Visible = True : PictureBox58.Visible = False
        If CheckBox12.Checked = False Then PictureBox55.Visible = False : PictureBox56.Visible = False : PictureBox57.Visible = False : PictureBox58.Visible = False
    End Sub

    Private Sub CheckBox13_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox13.CheckedChanged
        If CheckBox13.Checked Then PictureBox55.Visible = False : PictureBox56.Visible = False : PictureBox57.Visible = False : PictureBox58.Visible = True
        If CheckBox13.Checked = False Then PictureBox55.Visible = False : PictureBox56.Visible = False : PictureBox57.Visible = False : PictureBox58.Visible = False
    End Sub


    ''' <summary>
    ''' CheckedChanged fires both for the button losing the check and for the one gaining it. The If
    ''' limits the work to the newly checked button.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton6.CheckedChanged
        If RadioButton6.Checked Then ViborArtPe4() : ViborKartinkiPe4i()
    End Sub

    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked Then ViborArtPe4() : ViborKartinkiPe4i()
    End Sub

    Private Sub RadioButton7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton7.CheckedChanged
        If RadioButton7.Checked Then ViborArtPe4() : ViborKartinkiPe4i()
    End Sub

    ''' <summary>
    ''' Expects exactly one of the three buttons to be checked. Each one shows its own group box and
    ''' runs its own article selection: 7 uses GroupBox20, 5 uses GroupBox19 and 6 uses GroupBox10.
    ''' </summary>
    Private Sub ViborArtPe4()

        If RadioButton7.Checked = True And RadioButton5.Checked = False And RadioButton6.Checked = False Then GroupBox20.Visible = True : GroupBox19.Visible = False : GroupBox10.Visible = False : ViborArtPe4Klemmnoi()
        If RadioButton7.Checked = False And RadioButton5.Checked = True And RadioButton6.Checked = False Then GroupBox20.Visible = False : GroupBox19.Visible = True : GroupBox10.Visible = False : ViborArtPe4sVent()
        If RadioButton7.Checked = False And RadioButton5.Checked = False And RadioButton6.Checked = True Then GroupBox20.Visible = False : GroupBox19.Visible = False : GroupBox10.Visible = True : ViborArtPe4Kompaktnoi()


        ' The radio handlers call ViborKartinkiPe4i again after this, which repeats the same
        ' visibility result.
        ViborKartinkiPe4i()
    End Sub


    Private Sub ViborArtVent()
        Try
            VventC4utatb()

            If ComboBox9.Text = "Сбоку" And ComboBox10.Text = "Стандартное" And ComboBox11.Text = "230 AC" Then ViborArtVentSboku230()
            If ComboBox9.Text = "Сверху" And ComboBox10.Text = "Стандартное" And ComboBox11.Text = "230 AC" Then ViborArtVentSverhu230()
            If ComboBox9.Text = "Сверху" And ComboBox10.Text = "Стандартное" And ComboBox11.Text = "115 AC" Then ViborArtVentSverhu115()
            If ComboBox9.Text = "Сбоку" And ComboBox10.Text = "Стандартное" And ComboBox11.Text = "115 AC" Then ViborArtVentSboku115()
            If ComboBox9.Text = "Сбоку" And ComboBox10.Text = "Стандартное" And ComboBox11.Text = "48 DC" Then ViborArtVentSboku48DC()
            If ComboBox9.Text = "Сбоку" And ComboBox10.Text = "Стандартное" And ComboBox11.Text = "24 DC" Then ViborArtVentSboku24DC()
            If ComboBox9.Text = "Сбоку" And ComboBox10.Text = "ЭМС" And ComboBox11.Text = "230 AC" Then ViborArtVentEMC230()
            If ComboBox9.Text = "Сбоку" And ComboBox10.Text = "ЭМС" And ComboBox11.Text = "115 AC" Then ViborArtVentEMC115()
            If ComboBox9.Text = "Сбоку" And ComboBox10.Text = "ЭМС" And ComboBox11.Text = "48 DC" Then ViborArtVentEMC48DC()
            If ComboBox9.Text = "Сбоку" And ComboBox10.Text = "ЭМС" And ComboBox11.Text = "24 DC" Then ViborArtVentEMC24DC()
        Catch ex As Exception
            ' Any exception raised by the recalculation or by a picker ends up in this message,
            ' and nothing further is selected.
            MsgBox("Пожалуйста заполните все необходимые параметры")
        End Try
    End Sub

    ''' <summary>
    ''' Uses side mounting only, with bands 0–12, 12–45, 45–230, 230–730, 730–1040 and 1040–1460.
    ''' For example, V=155 falls in 45–230 and gives two R5CK15 panels. Top mounting or a V outside
    ''' the bands leaves ArtVentAkc1 at its previous value.
    ''' </summary>
    Private Sub ViborArtVentAkc1()
        VventC4utatb()
        If ComboBox9.Text = "Сбоку" And V > 0 And V <= 12 Then ArtVentAkc1 = "2шт. R5CK08 - Защитная панель из нержавеющей стали AISI 304 для вентиляционных решеток R5KF08/R5KV08*"
        If ComboBox9.Text = "Сбоку" And V > 12 And V <= 45 Then ArtVentAkc1 = "2шт. R5CK12 - Защитная панель из нержавеющей стали AISI 304 для вентиляционных решеток R5KF12/R5KV12*"
        If ComboBox9.Text = "Сбоку" And V > 45 And V <= 230 Then ArtVentAkc1 = "2шт. R5CK15 - Защитная панель из нержавеющей стали AISI 304 для вентиляционных решеток R5KF15/R5KV15*"
        If ComboBox9.Text = "Сбоку" And V > 230 And V <= 730 Then ArtVentAkc1 = "2шт. R5CK20 - Защитная панель из нержавеющей стали AISI 304 для вентиляционных решеток R5KF20/R5KV20*"
        ' Above 730 the same panel sizes repeat at double the quantity.
        If ComboBox9.Text = "Сбоку" And V > 730 And V <= 1040 Then ArtVentAkc1 = "4шт. R5CK15 - Защитная панель из нержавеющей стали AISI 304 для вентиляционных решеток R5KF15/R5KV15*"
        If ComboBox9.Text = "Сбоку" And V > 1040 And V <= 1460 Then ArtVentAkc1 = "4шт. R5CK20 - Защитная панель из нержавеющей стали AISI 304 для вентиляционных решеток R5KF20/R5KV20*"
    End Sub

    '08 -12 -15-20
    Private Sub ViborArtVentAkc2()
        ' Uses the same V bands as ViborArtVentAkc1, so the filter set always matches the panel
        ' size, and the quantity doubles above 730.
        VventC4utatb()
        If ComboBox9.Text = "Сбоку" And V > 0 And V <= 12 Then ArtVentAkc2 = "R5KVF08 - Сменные фильтры для вентиляционных решеток и вентиляторов R5KF08/R5KV08*, комплект - 6 шт."
        If ComboBox9.Text = "Сбоку" And V > 12 And V <= 45 Then ArtVentAkc2 = "R5KVF12 - Сменные фильтры для вентиляционных решеток и вентиляторов R5KF12/R5KV12*, комплект - 6 шт."
        If ComboBox9.Text = "Сбоку" And V > 45 And V <= 230 Then ArtVentAkc2 = "R5KVF15 - Сменные фильтры для вентиляционных решеток и вентиляторов R5KF15/R5KV15*, комплект - 6 шт."
        If ComboBox9.Text = "Сбоку" And V > 230 And V <= 730 Then ArtVentAkc2 = "R5KVF20 - Сменные фильтры для вентиляционных решеток и вентиляторов R5KF20/R5KV20*, комплект - 6 шт."
        If ComboBox9.Text = "Сбоку" And V > 730 And V <= 1040 Then ArtVentAkc2 = "2шт. R5KVF15 - Сменные фильтры для вентиляционных решеток и вентиляторов R5KF15/R5KV15*, комплект - 6 шт."
        If ComboBox9.Text = "Сбоку" And V > 1040 And V <= 1460 Then ArtVentAkc2 = "2шт. R5KVF20 - Сменные фильтры для вентиляционных решеток и вентиляторов R5KF20/R5KV20*, комплект - 6 шт."
    End Sub


    ''' <summary>
    ''' Pc is recomputed before dispatch because the conditioner pickers depend on it, and any
    ''' exception is reported as missing input.
    ''' </summary>
    Private Sub ViborArtKond()
        Try
            PkondC4utatb()

            ' For IP34 the picker is chosen by mounting and phase count, six combinations in all.
            If ComboBox3.Text = "IP34 (indoor)" And ComboBox13.Text = "Навесной" And ComboBox14.Text = "Однофазный" Then ViborArtKondNavesnoi1faza()
            If ComboBox3.Text = "IP34 (indoor)" And ComboBox13.Text = "Навесной" And ComboBox14.Text = "Двухфазный" Then ViborArtKondNavesnoi2fazy()
            If ComboBox3.Text = "IP34 (indoor)" And ComboBox13.Text = "Навесной" And ComboBox14.Text = "Трехфазный" Then ViborArtKondNavesnoi3fazy()
            If ComboBox3.Text = "IP34 (indoor)" And ComboBox13.Text = "Потолочный" And ComboBox14.Text = "Однофазный" Then ViborArtKondPotolo4nyi1faza()
            If ComboBox3.Text = "IP34 (indoor)" And ComboBox13.Text = "Потолочный" And ComboBox14.Text = "Двухфазный" Then ViborArtKondPotolo4nyi2fazy()
            If ComboBox3.Text = "IP34 (indoor)" And ComboBox13.Text = "Потолочный" And ComboBox14.Text = "Трехфазный" Then ViborArtKondPotolo4nyi3fazy()
            ' IP56 goes to a single picker whatever the mounting or phase.
            If ComboBox3.Text = "IP56 (outdoor)" Then ViborArtKondYlu4()

        Catch ex As Exception
            MsgBox("Пожалуйста заполните все необходимые параметры")
        End Try
    End Sub


    ''' <summary>
    ''' Rebuilds ArtKondAkc from scratch on every call. Each appended accessory starts with
    ''' vbNewLine, so when it is not empty the text begins with a line break.
    ''' </summary>
    Private Sub ViborArtKondAkc()
        ArtKondAkc = ""
        If ComboBox13.Text = "Навесной" And CheckBox11.Checked = True Then ViborArtFiltraAlNavesnoi()
        If ComboBox13.Text = "Навесной" And CheckBox14.Checked = True Then ViborArtFiltraPUNavesnoi()

        If ComboBox13.Text = "Потолочный" And CheckBox11.Checked = True Then ViborArtFiltraAlPotolo4nyi()
        If ComboBox13.Text = "Потолочный" And CheckBox14.Checked = True Then ViborArtFiltraPUPotolo4nyi()

        ' Deflector size follows Pc: up to 800, above 800 up to 2000, and above 2000 up to 4000.
        ' For example, Pc=1500 gives R5KLMDI2, and a Pc above 4000 adds no deflector.
        If CheckBox10.Checked = True And Pc <= 800 Then ArtKondAkc = ArtKondAkc & vbNewLine & "R5KLMDI1 - Дефлектор воздушного потока для кондиционеров мощностью 300-500-800 Вт"
        If CheckBox10.Checked = True And Pc <= 2000 And Pc > 800 Then ArtKondAkc = ArtKondAkc & vbNewLine & "R5KLMDI2 - Дефлектор воздушного потока для кондиционеров мощностью 1000-1500-2000 Вт"
        If CheckBox10.Checked = True And Pc <= 4000 And Pc > 2000 Then ArtKondAkc = ArtKondAkc & vbNewLine & "R5KLMDI3 - Дефлектор воздушного потока для кондиционеров мощностью 3000-4000 Вт"
        If CheckBox12.Checked = True Then ArtKondAkc = ArtKondAkc & vbNewLine & "R5KLMCR - Усиленные дверные петли для кондиционеров мощностью 3000-4000 Вт, 1 упаковка - 4шт."
        If CheckBox13.Checked = True Then ViborArtRamy()

    End Sub


    ''' <summary>
    ''' Works like the CheckBox7 and CheckBox6 handlers but has no capacity limit, and it inserts
    ''' TabPage6 at index 4.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged
        DobavitbListOt4eta()
        If CheckBox4.Checked = True Then PictureBox30.Visible = True : PictureBox30.BringToFront() : TabControl1.TabPages.Insert(4, TabPage6)
        If CheckBox4.Checked = False Then PictureBox30.Visible = False : TabControl1.TabPages.Remove(TabPage6)
        If CheckBox4.Checked = True Then CheckBox5.Checked = False : CheckBox5.Enabled = False
        ' CheckBox5 is re-enabled only when neither CheckBox4 nor CheckBox6 is checked, the same
        ' rule CheckBox6's handler applies.
        If CheckBox4.Checked = False And CheckBox6.Checked = False Then CheckBox5.Enabled = True
    End Sub

    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        DobavitbListOt4eta()
    End Sub

    Private Sub ComboBox7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox7.SelectedIndexChanged
        ViborKartinkiGigrostat()
    End Sub

    ''' <summary>
    ''' k is set only here, so a material must be chosen before RAC4ET, Wpe4uC4utatb or PkondC4utatb
    ''' uses it. Text matching none of the four materials leaves k unchanged.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Коэффициент теплопередачи материала оболочки, Вт/(м2 К)
        If ComboBox1.Text = "Окрашенная сталь" Then k = 5.5
        If ComboBox1.Text = "Нержавеющая сталь" Then k = 4.5
        If ComboBox1.Text = "Алюминий" Then k = 12
        If ComboBox1.Text = "Пластик" Then k = 3.5
    End Sub

    ''' <summary>
    ''' Also runs on GroupBox2.Enter. The last checked button in the loop sets oboryd, and with no
    ''' button checked oboryd keeps its old value.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged, RadioButton4.CheckedChanged, GroupBox2.Enter
        For Each vid In {RadioButton1, RadioButton2, RadioButton3, RadioButton4}
            If vid.Checked Then oboryd = vid.Text
        Next
    End Sub

    ''' <summary>
    ''' Clicking a picture checks the matching button, and that raises the handler above, which
    ''' updates oboryd.
    ''' </summary>
    Private Sub PictureBox8_Click(sender As Object, e As EventArgs) Handles PictureBox8.Click, PictureBox9.Click, PictureBox10.Click, PictureBox11.Click
        If sender Is PictureBox8 Then RadioButton1.Checked = True
        If sender Is PictureBox9 Then RadioButton2.Checked = True
        If sender Is PictureBox10 Then RadioButton3.Checked = True
        If sender Is PictureBox11 Then RadioButton4.Checked = True
    End Sub

    ''' <summary>
    ''' Clicking the picture moves the cursor to the field whose text RAC4ET reads as Wq.
    ''' </summary>
    Private Sub PictureBox12_Click(sender As Object, e As EventArgs) Handles PictureBox12.Click
        TextBox4.Focus()
    End Sub

    Private Sub TrackBar1_ValueChanged(sender As Object, e As EventArgs) Handles TrackBar1.ValueChanged, TrackBar2.ValueChanged, TrackBar3.ValueChanged, TrackBar4.ValueChanged, TrackBar5.ValueChanged
        ' All five labels are refreshed whichever track bar changed, so one handler serves all of
        ' them.
        Label5.Text = TrackBar1.Value
        Label22.Text = TrackBar2.Value
        Label6.Text = TrackBar3.Value
        Label23.Text = TrackBar4.Value
        Label24.Text = TrackBar5.Value
    End Sub

End Class
