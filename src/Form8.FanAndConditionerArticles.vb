' Builds the equipment report for a cabinet climate calculation and fills the summary labels from
' the form's inputs. Ot4etOformitb calls selector routines according to check boxes and combo
' boxes. After each call it appends the shared field that routine wrote (ArtKond, ArtKondAkc,
' ArtVent, ArtVentAkc1, ArtVentAkc2, ArtTermV, ArtPe4, ArtGiro, ArtTeplit) to Ot4et. The band
' routines below read the airflow V or the power Pc and write one part description into ArtVent or
' ArtKond. The conditioner routines also put a voltage and a size into TextBox6 and TextBox7, and
' the filter routines append to ArtKondAkc instead of replacing it.
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the report from scratch on every call. Ot4et is emptied first, so repeated calls do
    ''' not pile up text. Each block is gated by its own check box, so a selector runs only when its
    ''' section is enabled and its inputs are filled.
    ''' </summary>
    Private Sub Ot4etOformitb()
        Ot4et = ""
        RichTextBox1.Clear()
        If CheckBox6.Checked = True And ComboBox13.Text <> "" And ComboBox14.Text <> "" Then
            ViborArtKond()
            ' The conditioner line is the only one assigned rather than appended. When this block
            ' is skipped, Ot4et stays empty and the next append starts it with a line break, so
            ' the report then begins with an empty line.
            Ot4et = ArtKond
        End If
        ' Accessories need only CheckBox6 and one of the five accessory boxes, not the two
        ' conditioner combo boxes, so an accessory line can appear without a conditioner line
        ' above it.
        If CheckBox6.Checked = True And (CheckBox10.Checked = True Or CheckBox11.Checked = True Or CheckBox12.Checked = True Or CheckBox13.Checked = True Or CheckBox14.Checked = True) Then
            ViborArtKondAkc()
            Ot4et = Ot4et & vbNewLine & ArtKondAkc
        End If
        ' All three fan combo boxes must hold text; if any one is blank, the fan line is skipped.
        If CheckBox7.Checked = True And ComboBox9.Text <> "" And ComboBox10.Text <> "" And ComboBox11.Text <> "" Then
            ViborArtVent()
            Ot4et = Ot4et & vbNewLine & ArtVent
        End If
        ' Fan accessories depend on CheckBox7 alone, not on the fan combo boxes, so they can be
        ' listed even when the fan line above was skipped.
        If CheckBox8.Checked = True And CheckBox7.Checked = True Then
            ViborArtVentAkc1()
            Ot4et = Ot4et & vbNewLine & ArtVentAkc1
        End If
        If CheckBox9.Checked = True And CheckBox7.Checked = True Then
            ViborArtVentAkc2()
            Ot4et = Ot4et & vbNewLine & ArtVentAkc2
        End If
        ' The text "не требуется" is treated the same as an empty box, so no thermostat line is
        ' added.
        If ComboBox16.Text <> "" And ComboBox16.Text <> "не требуется" And CheckBox7.Checked = True Then
            ' ViborArtTermostataVent and ViborArtTermostataPe4i both write ArtTermV. Each call has to be followed right away by its
            ' own append, or one thermostat line would show the other's text.
            ViborArtTermostataVent()
            Ot4et = Ot4et & vbNewLine & ArtTermV
        End If

        ' This block and the three below it all require CheckBox4 as well as their own input.
        If CheckBox4.Checked = True And ComboBox2.Text <> "" Then
            ViborArtPe4()
            Ot4et = Ot4et & vbNewLine & ArtPe4
        End If
        If ComboBox6.Text <> "" And ComboBox6.Text <> "не требуется" And CheckBox4.Checked = True Then
            ViborArtTermostataPe4i()
            Ot4et = Ot4et & vbNewLine & ArtTermV
        End If
        ' Same rule as the thermostat: an empty box or "не требуется" adds no line.
        If ComboBox7.Text <> "" And ComboBox7.Text <> "не требуется" And CheckBox4.Checked = True Then
            ViborArtGiro()
            Ot4et = Ot4et & vbNewLine & ArtGiro
        End If
        ' Only these two exact texts add the insulation line; any other ComboBox8 text, including
        ' an empty one, adds nothing.
        If (ComboBox8.Text = "Утеплитель" Or ComboBox8.Text = "Утеплитель и алюминиевая лента") And CheckBox4.Checked = True Then
            ViborArtTeplit()
            Ot4et = Ot4et & vbNewLine & ArtTeplit
        End If
        ' This fixed sentence is appended regardless of the other sections, so it can appear next
        ' to equipment lines.
        If CheckBox3.Checked = True Then
            Ot4et = Ot4et & vbNewLine & "Для отвода тепла достаточно применяемой оболочки, необходимость в установке дополнительного оборудования отсутствует"
        End If

        ' The text box receives the whole report in one assignment, after every section has been
        ' appended.
        RichTextBox1.Text = Ot4et
        ' From here on, the summary labels only copy input values; nothing below depends on the
        ' report text.
        Label36.Text = "1) Материал - " & ComboBox1.Text
        Label14.Text = "    (В х Ш х Г) " & TextBox1.Text & " x " & TextBox2.Text & " x " & TextBox3.Text & " мм"
        ' Needs a focused item in ListView1. FocusedItem is Nothing when no item has focus, and
        ' reading .Text from it then throws.
        Label41.Text = "2) Установка - " & ListView1.FocusedItem.Text
        Label42.Text = "3) Max t окр. среды " & Label5.Text & " °C"
        Label43.Text = "    Min t окр. среды " & Label6.Text & " °C"
        Label44.Text = "    Ср. влажность " & Label22.Text & " %"
        Label45.Text = "4) Max t внутри шкафа " & Label24.Text & " °C"
        Label46.Text = "    Min t внутри шкафа " & Label23.Text & " °C"
        Label47.Text = "5) Точка росы " & TextBox5.Text & " °C"
        Label48.Text = "6) Мощность тепловыделения установленного оборудования " & TextBox4.Text & " Вт"
        Label49.Text = "7) Высота установки над уровнем моря " & ComboBox5.Text & " м"
    End Sub

    ''' <summary>
    ''' Picks a side-mounted 230 V fan and grille by the required airflow V in m³/h; each band's
    ''' upper limit is the rated flow of the fan it names. The bands do not overlap, so the order of
    ''' the If lines does not change the result. Example: V = 900 falls in 710 &lt; V &lt;= 1040 and
    ''' gives two 520 m³/h fans (2 × 520 = 1040), while V = 1200 falls in 1040 &lt; V &lt;= 1420 and
    ''' gives two 710 m³/h fans.
    ''' </summary>
    Private Sub ViborArtVentSboku230()


        ' A V of zero or below matches no band, so ArtVent keeps whatever it held before the call.
        If V > 0 And V <= 12 Then ArtVent = "R5KV08230 - Вентилятор c решёткой и фильтром, 12/15  м3/час, 230В" &
            vbNewLine & "R5KF08 - Вентиляционная решётка с фильтром, 106,5 x 106,5 мм"
        If V > 12 And V <= 45 Then ArtVent = "R5KV12230 - Вентилятор c решёткой и фильтром, 45/50  м3/час, 230В" &
            vbNewLine & "R5KF12 - Вентиляционная решётка с фильтром, 150 x 150 мм"
        If V > 45 And V <= 200 Then ArtVent = "R5KVL15230 - Вентилятор c решёткой и фильтром, 200/220  м3/час, 230В" &
            vbNewLine & "R5KF15 - Вентиляционная решётка с фильтром, 250 x 250 мм"
        If V > 200 And V <= 230 Then ArtVent = "R5KV15230 - Вентилятор c решёткой и фильтром, 230/270  м3/час, 230В" &
            vbNewLine & "R5KF15 - Вентиляционная решётка с фильтром, 250 x 250 мм"
        ' Between 520 and 710 neither this line nor the doubled one below matches; the single 710
        ' m³/h fan further down covers that range.
        If V > 230 And V <= 520 Then ArtVent = "R5KV20230 - Вентилятор c решёткой и фильтром, 520/580  м3/час, 230В" &
            vbNewLine & "R5KF20 - Вентиляционная решётка с фильтром, 325 x 325 мм"
        If V > 710 And V <= 1040 Then ArtVent = "2шт. R5KV20230 - Вентилятор c решёткой и фильтром, 520/580  м3/час, 230В" &
            vbNewLine & "2шт. R5KF20 - Вентиляционная решётка с фильтром, 325 x 325 мм"
        If V > 520 And V <= 710 Then ArtVent = "R5KVL20230 - Вентилятор c решёткой и фильтром, 710/800  м3/час, 230В" &
            vbNewLine & "R5KF20 - Вентиляционная решётка с фильтром, 325 x 325 мм"
        If V > 1040 And V <= 1420 Then ArtVent = "2шт. R5KVL20230 - Вентилятор c решёткой и фильтром, 710/800  м3/час, 230В" &
            vbNewLine & "2шт. R5KF20 - Вентиляционная решётка с фильтром, 325 x 325 мм"
        ' Above the largest doubled rating, ArtVent gets a message instead of a part line and a
        ' message box opens, so the report still gets a line for the fan section.
        If V > 1420 Then
            ArtVent = "Для данных параметров отсутствует решение, обратитесь в техподдержку"
            MsgBox("Вне диапазона")
        End If

    End Sub
    ''' <summary>
    ''' Ceiling fans at 230 V: up to 420 m³/h gives one filtering roof fan, and up to 1500 m³/h
    ''' gives the larger roof fan with two grilles. For example, V = 800 gives the 1500 m³/h fan.
    ''' </summary>
    Private Sub ViborArtVentSverhu230()


        If V > 0 And V <= 420 Then ArtVent = "R5KTEV230 - Потолочный фильтрующий вентилятор, 420/460 м3/час, 230 В" &
            vbNewLine & "R5KF20 - Вентиляционная решётка с фильтром, 325 x 325 мм"
        If V > 420 And V <= 1500 Then ArtVent = "R5RTF1500A - Потолочный вентилятор, 1500 м3/час, 230 В, IP44" &
            vbNewLine & "2шт. R5KF20 - Вентиляционная решётка с фильтром, 325 x 325 мм"
        If V > 1500 Then
            ArtVent = "Для данных параметров отсутствует решение, обратитесь в техподдержку"
            MsgBox("Вне диапазона")
        End If
    End Sub
    ''' <summary>
    ''' Only one 115 V ceiling fan is offered here, so anything above its 420 m³/h rating is
    ''' reported as having no solution.
    ''' </summary>
    Private Sub ViborArtVentSverhu115()


        If V > 0 And V <= 420 Then ArtVent = "R5KTEV115 - Потолочный фильтрующий вентилятор, 420/460 м3/час, 115 В" &
            vbNewLine & "R5KF20 - Вентиляционная решётка с фильтром, 325 x 325 мм"
        If V > 420 Then
            ArtVent = "Для данных параметров отсутствует решение, обратитесь в техподдержку"
            MsgBox("Вне диапазона")
        End If

    End Sub
    ''' <summary>
    ''' Side fans at 115 V follow the 230 V table up to 520 m³/h, except that 45 &lt; V &lt;= 230
    ''' goes straight to the 230 m³/h model with no 200 m³/h step.
    ''' </summary>
    Private Sub ViborArtVentSboku115()


        If V > 0 And V <= 12 Then ArtVent = "R5KV08115 - Вентилятор c решёткой и фильтром, 12/15  м3/час, 115В" &
            vbNewLine & "R5KF08 - Вентиляционная решётка с фильтром, 106,5 x 106,5 мм"
        If V > 12 And V <= 45 Then ArtVent = "R5KV12115 - Вентилятор с  решёткой и фильтром, 45/50 м3/час 115В" &
            vbNewLine & "R5KF12 - Вентиляционная решётка с фильтром, 150 x 150 мм"
        If V > 45 And V <= 230 Then ArtVent = "R5KV15115 - Вентилятор c решёткой и фильтром, 230/270  м3/час, 115В" &
            vbNewLine & "R5KF15 - Вентиляционная решётка с фильтром, 250 x 250 мм"
        If V > 230 And V <= 520 Then ArtVent = "R5KV20115 - Вентилятор c решёткой и фильтром, 520/580  м3/час, 115В" &
            vbNewLine & "R5KF20 - Вентиляционная решётка с фильтром, 325 x 325 мм"
        ' This matches ViborArtVentSboku230, but the larger single fan is rated 730 m³/h. That gives doubled
        ' limits of 2 × 520 = 1040 and 2 × 730 = 1460.
        If V > 730 And V <= 1040 Then ArtVent = "2шт. R5KV20115 - Вентилятор c решёткой и фильтром, 520/580  м3/час, 115В" &
            vbNewLine & "2шт. R5KF20 - Вентиляционная решётка с фильтром, 325 x 325 мм"
        If V > 520 And V <= 730 Then ArtVent = "R5KVL20115 - Вентилятор c решёткой и фильтром, 730/820  м3/час, 115В" &
            vbNewLine & "R5KF20 - Вентиляционная решётка с фильтром, 325 x 325 мм"
        ' Example: V = 1300 exceeds 1040 but not 1460, so two of the 730 m³/h fans are listed.
        If V > 1040 And V <= 1460 Then ArtVent = "2шт. R5KVL20115 - Вентилятор c решёткой и фильтром, 730/820  м3/час, 115В" &
            vbNewLine & "2шт. R5KF20 - Вентиляционная решётка с фильтром, 325 x 325 мм"
        If V > 1460 Then
            ArtVent = "Для данных параметров отсутствует решение, обратитесь в техподдержку"
            MsgBox("Вне диапазона")
        End If
    End Sub
    ''' <summary>
    ''' The 48 V DC side fans have no 12 m³/h model, so the smallest band runs from 0 to 45. The DC
    ''' tables stop at 460 m³/h (2 × 230), and their out-of-range box mentions direct voltage.
    ''' </summary>
    Private Sub ViborArtVentSboku48DC()

        If V > 0 And V <= 45 Then ArtVent = "R5KV12048 - Вентилятор с  решёткой и фильтром, 45/50 м3/ч, 48В" &
            vbNewLine & "R5KF12 - Вентиляционная решётка с фильтром, 150 x 150 мм"
        If V > 45 And V <= 230 Then ArtVent = "R5KV15048 - Вентилятор c решёткой и фильтром, 230/270  м3/ч, 48В" &
            vbNewLine & "R5KF15 - Вентиляционная решётка с фильтром, 250 x 250 мм"
        If V > 230 And V <= 460 Then ArtVent = "R5KV15048 - Вентилятор c решёткой и фильтром, 230/270  м3/ч, 48В" &
            vbNewLine & "R5KF15 - Вентиляционная решётка с фильтром, 250 x 250 мм"
        If V > 460 Then
            ArtVent = "Для данных параметров отсутствует решение, обратитесь в техподдержку"
            MsgBox("Вне диапазона для постоянного напряжения")
        End If
    End Sub
    ''' <summary>
    ''' The 24 V DC side fans use the same upper limits as the 48 V table but add a 12 m³/h model at
    ''' the bottom.
    ''' </summary>
    Private Sub ViborArtVentSboku24DC()

        If V > 0 And V <= 12 Then ArtVent = "R5KV08024 - Вентилятор c решёткой и фильтром, 12/15  м3/ч, 24В" &
            vbNewLine & "R5KF08 - Вентиляционная решётка с фильтром, 106,5 x 106,5 мм"
        If V > 12 And V <= 45 Then ArtVent = "R5KV12024 - Вентилятор c решёткой и фильтром, 45/50  м3/ч, 24В" &
            vbNewLine & "R5KF12 - Вентиляционная решётка с фильтром, 150 x 150 мм"
        If V > 45 And V <= 230 Then ArtVent = "R5KV15024 - Вентилятор c решёткой и фильтром, 230/270  м3/ч, 24В" &
            vbNewLine & "R5KF15 - Вентиляционная решётка с фильтром, 250 x 250 мм"
        If V > 230 And V <= 460 Then ArtVent = "R5KV15024 - Вентилятор c решёткой и фильтром, 230/270  м3/ч, 24В" &
            vbNewLine & "R5KF15 - Вентиляционная решётка с фильтром, 250 x 250 мм"
        If V > 460 Then
            ArtVent = "Для данных параметров отсутствует решение, обратитесь в техподдержку"
            MsgBox("Вне диапазона для постоянного напряжения")
        End If

    End Sub
    ''' <summary>
    ''' The EMC variants use the same limits as ViborArtVentSboku230, with EMC fan and grille parts.
    ''' For example, V = 600 gives the single 710 m³/h fan.
    ''' </summary>
    Private Sub ViborArtVentEMC230()


        If V > 0 And V <= 12 Then ArtVent = "R5KV082301 - Вентилятор с решёткой и фильтром ЭМС, 12/15  м3/ч, 230В" &
            vbNewLine & "R5KF081 - Вентиляционная решётка ЭМС, 106,5 x 106,5 мм"
        If V > 12 And V <= 45 Then ArtVent = "R5KV122301 - Вентилятор с решёткой и фильтром ЭМС, 45/50  м3/ч, 230В" &
            vbNewLine & "R5KF121 - Вентиляционная решётка ЭМС, 150 x 150 мм"
        If V > 45 And V <= 230 Then ArtVent = "R5KV152301 - Вентилятор с решёткой и фильтром ЭМС, 230/270  м3/ч, 230В" &
            vbNewLine & "R5KF151 - Вентиляционная решётка ЭМС, 250 x 250 мм"
        If V > 230 And V <= 520 Then ArtVent = "R5KV202301 - Вентилятор с решёткой и фильтром ЭМС, 520/580  м3/ч, 230В" &
            vbNewLine & "R5KF201 - Вентиляционная решётка ЭМС, 325 x 325 мм"
        If V > 710 And V <= 1040 Then ArtVent = "2шт. R5KV202301 - Вентилятор с решёткой и фильтром ЭМС, 520/580  м3/ч, 230В" &
            vbNewLine & "2шт. R5KF201 - Вентиляционная решётка ЭМС, 325 x 325 мм"
        If V > 520 And V <= 710 Then ArtVent = "R5KVL202301 - Вентилятор с решёткой и фильтром ЭМС, 710/800  м3/ч, 230В" &
            vbNewLine & "R5KF201 - Вентиляционная решётка ЭМС, 325 x 325 мм"
        If V > 1040 And V <= 1420 Then ArtVent = "2шт. R5KVL202301 - Вентилятор с решёткой и фильтром ЭМС, 710/800  м3/ч, 230В" &
            vbNewLine & "2шт. R5KF201 - Вентиляционная решётка ЭМС, 325 x 325 мм"
        If V > 1420 Then
            ArtVent = "Для данных параметров отсутствует решение, обратитесь в техподдержку"
            MsgBox("Вне диапазона")
        End If
    End Sub
    ''' <summary>
    ''' Same limits as ViborArtVentSboku115 (730 for the single fan and 1460 for two), with EMC
    ''' parts.
    ''' </summary>
    Private Sub ViborArtVentEMC115()


        If V > 0 And V <= 12 Then ArtVent = "R5KV081151 - Вентилятор с решёткой и фильтром ЭМС, 12/15  м3/ч, 115В" &
            vbNewLine & "R5KF081 - Вентиляционная решётка ЭМС, 106,5 x 106,5 мм"
        If V > 12 And V <= 45 Then ArtVent = "R5KV121151 - Вентилятор с решёткой и фильтром ЭМС, 45/50 м3/ч, 115В" &
            vbNewLine & "R5KF121 - Вентиляционная решётка ЭМС, 150 x 150 мм"
        If V > 45 And V <= 230 Then ArtVent = "R5KV151151 - Вентилятор с решёткой и фильтром ЭМС, 230/270  м3/ч, 115В" &
            vbNewLine & "R5KF151 - Вентиляционная решётка ЭМС, 250 x 250 мм"
        If V > 230 And V <= 520 Then ArtVent = "R5KV201151 - Вентилятор с решёткой и фильтром ЭМС, 520/580  м3/ч, 115В" &
            vbNewLine & "R5KF201 - Вентиляционная решётка ЭМС, 325 x 325 мм"
        If V > 730 And V <= 1040 Then ArtVent = "2шт. R5KV201151 - Вентилятор с решёткой и фильтром ЭМС, 520/580  м3/ч, 115В" &
            vbNewLine & "2шт. R5KF201 - Вентиляционная решётка ЭМС, 325 x 325 мм"
        If V > 520 And V <= 730 Then ArtVent = "R5KVL201151 - Вентилятор с решёткой и фильтром ЭМС, 730/820  м3/ч, 115В" &
            vbNewLine & "R5KF201 - Вентиляционная решётка ЭМС, 325 x 325 мм"
        If V > 1040 And V <= 1460 Then ArtVent = "2шт. R5KVL201151 - Вентилятор с решёткой и фильтром ЭМС, 730/820  м3/ч, 115В" &
            vbNewLine & "2шт. R5KF201 - Вентиляционная решётка ЭМС, 325 x 325 мм"
        If V > 1460 Then
            ArtVent = "Для данных параметров отсутствует решение, обратитесь в техподдержку"
            MsgBox("Вне диапазона")
        End If
    End Sub
    ''' <summary>
    ''' Same limits as ViborArtVentSboku48DC (45, 230 and 460 m³/h), with EMC parts.
    ''' </summary>
    Private Sub ViborArtVentEMC48DC()
        If V > 0 And V <= 45 Then ArtVent = "R5KV120481 - Вентилятор с решёткой и фильтром ЭМС, 45/50 м3/ч, 48В" &
            vbNewLine & "R5KF121 - Вентиляционная решётка ЭМС, 150 x 150 мм"
        If V > 45 And V <= 230 Then ArtVent = "R5KV150481 - Вентилятор с решёткой и фильтром ЭМС, 230/270  м3/ч, 48В" &
            vbNewLine & "R5KF151 - Вентиляционная решётка ЭМС, 250 x 250 мм"
        If V > 230 And V <= 460 Then ArtVent = "R5KV150481 - Вентилятор с решёткой и фильтром ЭМС, 230/270  м3/ч, 48В" &
            vbNewLine & "R5KF151 - Вентиляционная решётка ЭМС, 250 x 250 мм"
        If V > 460 Then
            ArtVent = "Для данных параметров отсутствует решение, обратитесь в техподдержку"
            MsgBox("Вне диапазона для постоянного напряжения")
        End If
    End Sub
    ''' <summary>
    ''' Same limits as ViborArtVentSboku24DC, with EMC parts.
    ''' </summary>
    Private Sub ViborArtVentEMC24DC()
        If V > 0 And V <= 12 Then ArtVent = "R5KV080241 - Вентилятор с решёткой и фильтром ЭМС, 12/15  м3/ч, 24В" &
            vbNewLine & "R5KF081 - Вентиляционная решётка ЭМС, 106,5 x 106,5 мм"
        If V > 12 And V <= 45 Then ArtVent = "R5KV120241 - Вентилятор с решёткой и фильтром ЭМС, 45/50  м3/ч, 24В" &
            vbNewLine & "R5KF121 - Вентиляционная решётка ЭМС, 150 x 150 мм"
        If V > 45 And V <= 230 Then ArtVent = "R5KV150241 - Вентилятор с решёткой и фильтром ЭМС, 230/270  м3/ч, 24В" &
            vbNewLine & "R5KF151 - Вентиляционная решётка ЭМС, 250 x 250 мм"
        If V > 230 And V <= 460 Then ArtVent = "R5KV150241 - Вентилятор с решёткой и фильтром ЭМС, 230/270  м3/ч, 24В" &
            vbNewLine & "R5KF151 - Вентиляционная решётка ЭМС, 250 x 250 мм"
        If V > 460 Then
            ArtVent = "Для данных параметров отсутствует решение, обратитесь в техподдержку"
            MsgBox("Вне диапазона для постоянного напряжения")
        End If
    End Sub
    ''' <summary>
    ''' Picks a single-phase wall-mounted conditioner by the cooling power Pc in watts: the first
    ''' model whose rating is at least Pc. It also writes the supply voltage to TextBox6 and the
    ''' unit's size to TextBox7. Example: Pc = 650 passes 500 &lt; Pc &lt;= 800 and gives the 800 W
    ''' unit with size 630х310х230.
    ''' </summary>
    Private Sub ViborArtKondNavesnoi1faza()
        If Pc > 0 And Pc <= 300 Then
            ArtKond = "R5KLM03021LT - Навесной кондиционер 300 Вт, 230В (1 фаза)"
            TextBox6.Text = "~230"
            TextBox7.Text = "500х310х188"
        End If
        If Pc > 300 And Pc <= 500 Then
            ArtKond = "R5KLM05021LT - Навесной кондиционер 500 Вт, 230В (1 фаза)"
            TextBox6.Text = "~230"
            TextBox7.Text = "630х310х230"
        End If
        If Pc > 500 And Pc <= 800 Then
            ArtKond = "R5KLM08021LT - Навесной кондиционер 800 Вт, 230В (1 фаза)"
            TextBox6.Text = "~230"
            TextBox7.Text = "630х310х230"
        End If
        If Pc > 800 And Pc <= 1000 Then
            ArtKond = "R5KLM10021LT - Навесной кондиционер 1000 Вт, 230В (1 фаза)"
            TextBox6.Text = "~230"
            TextBox7.Text = "950х400х245"
        End If
        If Pc > 1000 And Pc <= 1500 Then
            ArtKond = "R5KLM15021LT - Навесной кондиционер 1500 Вт, 230В (1 фаза)"
            TextBox6.Text = "~230"
            TextBox7.Text = "950х400х245"
        End If
        If Pc > 1500 And Pc <= 2000 Then
            ArtKond = "R5KLM20021LT - Навесной кондиционер 2000 Вт, 230В (1 фаза)"
            TextBox6.Text = "~230"
            TextBox7.Text = "950х400х245"
        End If
        ' When out of range, the two text boxes are emptied but ArtKond is not assigned, so it
        ' keeps the text from an earlier call, if any.
        If Pc > 2000 Then
            MsgBox("Вне диапазона. Выберете другие параметры кондиционера")
            TextBox6.Text = ""
            TextBox7.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' The two-phase table uses the same power steps as the single-phase one. Sizes differ per
    ''' step, and only the top three steps share one size.
    ''' </summary>
    Private Sub ViborArtKondNavesnoi2fazy()
        If Pc > 0 And Pc <= 300 Then
            ArtKond = "R5KLM03042LT - Навесной кондиционер 300 Вт, 400В (2 фазы)"
            TextBox6.Text = "~400"
            TextBox7.Text = "500х310х188"
        End If
        If Pc > 300 And Pc <= 500 Then
            ArtKond = "R5KLM05042LT - Навесной кондиционер 500 Вт, 400В (2 фазы)"
            TextBox6.Text = "~400"
            TextBox7.Text = "595х280х228"
        End If
        If Pc > 500 And Pc <= 800 Then
            ArtKond = "R5KLM08042LT - Навесной кондиционер 800 Вт, 400В (2 фазы)"
            TextBox6.Text = "~400"
            TextBox7.Text = "630х280х278"
        End If
        If Pc > 800 And Pc <= 1000 Then
            ArtKond = "R5KLM10042LT - Навесной кондиционер 1000 Вт, 400В (2 фазы)"
            TextBox6.Text = "~400"
            TextBox7.Text = "1050х400х245"
        End If
        If Pc > 1000 And Pc <= 1500 Then
            ArtKond = "R5KLM15042LT - Навесной кондиционер 1500 Вт, 400В (2 фазы)"
            TextBox6.Text = "~400"
            TextBox7.Text = "1050х400х245"
        End If
        If Pc > 1500 And Pc <= 2000 Then
            ArtKond = "R5KLM20042LT - Навесной кондиционер 2000 Вт, 400В (2 фазы)"
            TextBox6.Text = "~400"
            TextBox7.Text = "1050х400х245"
        End If
        If Pc > 2000 Then
            MsgBox("Вне диапазона. Выберете другие параметры кондиционера")
            TextBox6.Text = ""
            TextBox7.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Three-phase wall units start at 1500 W, so any Pc up to 1500 gets that unit. Example: Pc =
    ''' 2500 lands in 2000 &lt; Pc &lt;= 3000 and gives the 3000 W unit with the larger 1100х500х353
    ''' size.
    ''' </summary>
    Private Sub ViborArtKondNavesnoi3fazy()
        If Pc > 0 And Pc <= 1500 Then
            ArtKond = "R5KLM15043LT - Навесной кондиционер 1500 Вт, 400/440В (3 фазы)"
            TextBox6.Text = "~400/440"
            TextBox7.Text = "1050х400х245"
        End If

        If Pc > 1500 And Pc <= 2000 Then
            ArtKond = "R5KLM20043LT - Навесной кондиционер 2000 Вт, 400/440В (3 фазы)"
            TextBox6.Text = "~400/440"
            TextBox7.Text = "1050х400х245"
        End If
        If Pc > 2000 And Pc <= 3000 Then
            ArtKond = "R5KLM30043LT - Навесной кондиционер 3000 Вт, 400/440В (3 фазы)"
            TextBox6.Text = "~400/440"
            TextBox7.Text = "1100х500х353"
        End If
        If Pc > 3000 And Pc <= 4000 Then
            ArtKond = "R5KLM40043LT - Навесной кондиционер 4000 Вт, 400/440В (3 фазы)"
            TextBox6.Text = "~400/440"
            TextBox7.Text = "1100х500х353"
        End If
        If Pc > 4000 Then
            MsgBox("Вне диапазона")
            TextBox6.Text = ""
            TextBox7.Text = ""
        End If

    End Sub
    ''' <summary>
    ''' Ceiling units start at 1000 W, so Pc = 400 still gets the 1000 W model; all three steps
    ''' share one size.
    ''' </summary>
    Private Sub ViborArtKondPotolo4nyi1faza()
        If Pc > 0 And Pc <= 1000 Then
            ArtKond = "R5KLM10021RT - Потолочный кондиционер 1000 Вт, 230В (1 фаза)"
            TextBox6.Text = "~230"
            TextBox7.Text = "455х600х408"
        End If
        If Pc > 1000 And Pc <= 1500 Then
            ArtKond = "R5KLM15021RT - Потолочный кондиционер 1500 Вт, 230В (1 фаза)"
            TextBox6.Text = "~230"
            TextBox7.Text = "455х600х408"
        End If
        If Pc > 1500 And Pc <= 2000 Then
            ArtKond = "R5KLM20021RT - Потолочный кондиционер 2000 Вт, 230В (1 фаза)"
            TextBox6.Text = "~230"
            TextBox7.Text = "455х600х408"
        End If

        If Pc > 2000 Then
            MsgBox("Вне диапазона. Выберете другие параметры кондиционера")
            TextBox6.Text = ""
            TextBox7.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Same power steps and size as the single-phase ceiling table, with the two-phase parts and
    ''' "~400" in TextBox6.
    ''' </summary>
    Private Sub ViborArtKondPotolo4nyi2fazy()
        If Pc > 0 And Pc <= 1000 Then
            ArtKond = "R5KLM10042RT - Потолочный кондиционер 1000 Вт, 400В (2 фазы)"
            TextBox6.Text = "~400"
            TextBox7.Text = "455х600х408"
        End If
        If Pc > 1000 And Pc <= 1500 Then
            ArtKond = "R5KLM15042RT - Потолочный кондиционер 1500 Вт, 400В (2 фазы)"
            TextBox6.Text = "~400"
            TextBox7.Text = "455х600х408"
        End If
        If Pc > 1500 And Pc <= 2000 Then
            ArtKond = "R5KLM20042RT - Потолочный кондиционер 2000 Вт, 400В (2 фазы)"
            TextBox6.Text = "~400"
            TextBox7.Text = "455х600х408"
        End If

        If Pc > 2000 Then
            MsgBox("Вне диапазона. Выберете другие параметры кондиционера")
            TextBox6.Text = ""
            TextBox7.Text = ""
        End If
    End Sub
    Private Sub ViborArtKondPotolo4nyi3fazy()
        ' Same three-phase bands as ViborArtKondNavesnoi3fazy, with ceiling units. TextBox6 shows "~400/440" for every
        ' band, whatever the part line says.
        If Pc > 0 And Pc <= 1500 Then
            ArtKond = "R5KLM15043RT - Потолочный кондиционер 1500 Вт, 400/440В (3 фазы)"
            TextBox6.Text = "~400/440"
            TextBox7.Text = "455х600х408"
        End If


        If Pc > 1500 And Pc <= 2000 Then
            ArtKond = "R5KLM20043RT - Потолочный кондиционер 2000 Вт, 400/460В (3 фазы)"
            TextBox6.Text = "~400/440"
            TextBox7.Text = "455х600х408"
        End If
        ' From 3000 W up, the ceiling unit size changes to 505х800х508.
        If Pc > 2000 And Pc <= 3000 Then
            ArtKond = "R5KLM30043RT - Потолочный кондиционер 3000 Вт, 400/460В (3 фазы)"
            TextBox6.Text = "~400/440"
            TextBox7.Text = "505х800х508"
        End If
        If Pc > 3000 And Pc <= 4000 Then
            ArtKond = "R5KLM40043RT - Потолочный кондиционер 4000 Вт, 400/460В (3 фазы)"
            TextBox6.Text = "~400/440"
            TextBox7.Text = "505х800х508"
        End If
        If Pc > 4000 Then
            MsgBox("Вне диапазона")
            TextBox6.Text = ""
            TextBox7.Text = ""
        End If

    End Sub
    ''' <summary>
    ''' Outdoor wall units: this routine sets only ArtKond and leaves TextBox6 and TextBox7 as they
    ''' were. A Pc of zero or below, or above 2000, matches no band, shows no message and leaves
    ''' ArtKond unchanged.
    ''' </summary>
    Private Sub ViborArtKondYlu4()
        If Pc > 0 And Pc <= 1000 Then
            ArtKond = "R5KLM10021LO - Навесной кондиционер уличного исполнения 1000 Вт, 230В (1 фаза)"
        End If
        If Pc > 1000 And Pc <= 1500 Then
            ArtKond = "R5KLM15021LO - Навесной кондиционер уличного исполнения 1500 Вт, 230В (1 фаза)"
        End If
        If Pc > 1500 And Pc <= 2000 Then
            ArtKond = "R5KLM20021LO - Навесной кондиционер уличного исполнения 2000 Вт, 230В (1 фаза)"
        End If
    End Sub
    ''' <summary>
    ''' Appends one aluminium filter line to ArtKondAkc, chosen by Pc and by the phase text in
    ''' ComboBox14. Each added line starts with a line break. Because every match adds to the
    ''' existing text, ArtKondAkc must be emptied before a fresh selection, or the old lines stay.
    ''' </summary>
    Private Sub ViborArtFiltraAlNavesnoi()
        Try
            ' Up to 800 W the filter depends on the phase: only the exact texts "Однофазный" and
            ' "Двухфазный" add a line. With no lower bound, this test also accepts a Pc of zero or
            ' below.
            If Pc <= 800 And ComboBox14.Text = "Однофазный" Then
                ArtKondAkc = ArtKondAkc & vbNewLine & "R5KLMFA1 - Алюминиевый фильтр для навесных кондиционеров 300-500-800 Вт, 230В"
            End If
            If Pc <= 800 And ComboBox14.Text = "Двухфазный" Then
                ArtKondAkc = ArtKondAkc & vbNewLine & "R5KLMFA2 - Алюминиевый фильтр для навесных кондиционеров 500-800 Вт, 400В"
            End If
            ' Above 800 W one filter fits every phase. Example: Pc = 1500 adds the FA3 line, while
            ' Pc = 4500 matches no condition and adds nothing.
            If Pc <= 2000 And Pc > 800 Then
                ArtKondAkc = ArtKondAkc & vbNewLine & "R5KLMFA3 - Алюминиевый фильтр для навесных кондиционеров 1000-1500-2000 Вт"
            End If
            If Pc <= 4000 And Pc > 2000 Then
                ArtKondAkc = ArtKondAkc & vbNewLine & "R5KLMFA4 - Алюминиевый фильтр для навесных кондиционеров 3000-4000 Вт"
            End If
        Catch ex As Exception
            ' Any exception clears all of ArtKondAkc, including lines added by earlier calls such
            ' as ViborArtFiltraAlNavesnoi before ViborArtFiltraPUNavesnoi.
            MsgBox("Для выбранной модели отсутствует решетка")
            ArtKondAkc = ""
        End Try
    End Sub
    Private Sub ViborArtFiltraPUNavesnoi()
        Try
            ' Same layout as ViborArtFiltraAlNavesnoi, with polyurethane filters instead of aluminium ones. This also
            ' appends, so calling both adds two filter lines.
            If Pc <= 800 And ComboBox14.Text = "Однофазный" Then
                ArtKondAkc = ArtKondAkc & vbNewLine & "R5KLMFP1 - Полиуретановый фильтр для навесных кондиционеров 300-500-800 Вт, 230В"
            End If
            If Pc <= 800 And ComboBox14.Text = "Двухфазный" Then
                ArtKondAkc = ArtKondAkc & vbNewLine & "R5KLMFP2 - Полиуретановый фильтр для навесных кондиционеров 500-800 Вт, 400В"
            End If
            ' Example: Pc = 3000 with any phase text adds the FP4 line; Pc above 4000 adds none.
            If Pc <= 2000 And Pc > 800 Then
                ArtKondAkc = ArtKondAkc & vbNewLine & "R5KLMFP3 - Полиуретановый фильтр для навесных кондиционеров 1000-1500-2000 Вт"
            End If
            If Pc <= 4000 And Pc > 2000 Then
                ArtKondAkc = ArtKondAkc & vbNewLine & "R5KLMFP4 - Полиуретановый фильтр для навесных кондиционеров 3000-4000 Вт"
            End If
        Catch ex As Exception
            MsgBox("Для выбранной модели отсутствует решетка")
            ArtKondAkc = ""
        End Try
    End Sub

End Class
