' Turns the form's power values and combo-box choices into text lines naming accessory, heater,
' thermostat, hygrostat and insulation articles, and steps between tabs. Each selection routine
' reads a shared power field (Pc for the air conditioner, Ph1 for the heater) plus control texts,
' and writes a shared string field. ArtKondAkc collects lines by appending, while ArtPe4,
' ArtTermV, ArtGiro and ArtTeplit are overwritten. The heater routines also show, hide, lock or
' unlock the voltage controls that feed their own conditions. Above its range, a heater routine
' switches to RadioButton5, the option that ViborArtPe4sVent tests. Event handlers re-run heater
' selection, swap pictures for the mounting type and add or remove the report tab.
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

#Region "Выбор артикулов"
    ''' <summary>
    ''' Appends at most one aluminium-filter line to ArtKondAkc by Pc band. Any Pc up to 2000, zero
    ''' or negative included, gets the first line, 2000 &lt; Pc ≤ 4000 gets the second, and anything
    ''' above 4000 appends nothing. Example: Pc = 3000 fails the first test and passes the second.
    ''' Because the routine appends, calling it again without clearing ArtKondAkc adds the same line
    ''' a second time.
    ''' </summary>
    Private Sub ViborArtFiltraAlPotolo4nyi()
        Try
            If Pc <= 2000 Then
                ArtKondAkc = ArtKondAkc & vbNewLine & "R5KLMFA5 - Алюминиевый фильтр для потолочных кондиционеров 1000-1500-2000 Вт"

            End If
            If Pc <= 4000 And Pc > 2000 Then
                ArtKondAkc = ArtKondAkc & vbNewLine & "R5KLMFA6 - Алюминиевый фильтр для потолочных кондиционеров 3000-4000 Вт"

            End If
        Catch ex As Exception
            ' Clearing here empties the whole accumulated list, so lines appended by earlier
            ' selection routines are lost too, not just this filter line.
            MsgBox("Для выбранной модели отсутствует решетка")
            ArtKondAkc = ""
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same Pc bands as the aluminium-filter routine but appends the polyurethane lines,
    ''' with the same append and clear-on-exception behaviour.
    ''' </summary>
    Private Sub ViborArtFiltraPUPotolo4nyi()
        Try
            If Pc <= 2000 Then
                ArtKondAkc = ArtKondAkc & vbNewLine & "R5KLMFP5 - Полиуретановый фильтр для потолочных кондиционеров 1000-1500-2000 Вт"

            End If
            If Pc <= 4000 And Pc > 2000 Then
                ArtKondAkc = ArtKondAkc & vbNewLine & "R5KLMFP6 - Полиуретановый фильтр для потолочных кондиционеров 3000-4000 Вт"

            End If
        Catch ex As Exception
            MsgBox("Для выбранной модели отсутствует решетка")
            ArtKondAkc = ""
        End Try
    End Sub

    Private Sub ViborArtRamy()
        ' This band ignores the phase, so any Pc of 300 or less gets the 230/400 V frame whatever
        ' ComboBox14 shows.
        If Pc <= 300 Then
            ArtKondAkc = ArtKondAkc & vbNewLine & "R5KLMCSI1 -  Рама для встраивания навесного кондиционера мощностью 300 Вт 230/400 В"

        End If
        If Pc <= 800 And Pc > 300 And ComboBox14.Text = "Однофазный" Then
            ArtKondAkc = ArtKondAkc & vbNewLine & "R5KLMCSI2 - Рама для встраивания навесного кондиционера мощностью 500-800 Вт 230 В"

        End If
        If Pc <= 500 And Pc > 300 And ComboBox14.Text = "Двухфазный" Then
            ArtKondAkc = ArtKondAkc & vbNewLine & "R5KLMCSI3 - Рама для встраивания навесного кондиционера мощностью 500 Вт 400 В"

        End If
        If Pc <= 800 And Pc > 500 And ComboBox14.Text = "Двухфазный" Then
            ArtKondAkc = ArtKondAkc & vbNewLine & "R5KLMCSI4 - Рама для встраивания навесного кондиционера мощностью 800 Вт 400 В"

        End If
        If Pc <= 2000 And Pc > 800 And ComboBox14.Text = "Однофазный" Then
            ArtKondAkc = ArtKondAkc & vbNewLine & "R5KLMCSI5 - Рама для встраивания навесного кондиционера мощностью 1000-1500-2000 Вт 230 В"

        End If
        If Pc <= 4000 And Pc > 2000 And ComboBox14.Text = "Трехфазный" Then
            ArtKondAkc = ArtKondAkc & vbNewLine & "R5KLMCSI6 - Рама для встраивания навесного кондиционера мощностью 3000-4000 Вт 400/460 В"

        End If
        If Pc <= 2000 And Pc > 1000 And ComboBox14.Text = "Трехфазный" Then
            ArtKondAkc = ArtKondAkc & vbNewLine & "R5KLMCSI7 - Рама для встраивания навесного кондиционера мощностью 1000-1500-2000 Вт 400/460 В"

        End If
    End Sub

    ''' <summary>
    ''' Maps the exact ComboBox16 text to one thermostat line in ArtTermV. "не требуется" clears the
    ''' field. Text matching none of the cases leaves ArtTermV as it was. ViborArtTermostataPe4i
    ''' writes the same field, so whichever of the two runs last decides the result.
    ''' </summary>
    Private Sub ViborArtTermostataVent()
        If ComboBox16.Text = "Стандартный NC – для обогрева" Then
            ArtTermV = "R5THR2 - Термостат, NC контакт, диапазон температур: 0-60 °C"

        End If
        If ComboBox16.Text = "Стандартный NO – для вентиляции" Then
            ArtTermV = "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"

        End If
        If ComboBox16.Text = "Сдвоенный NO + NC" Then
            ArtTermV = "R5THRV13 - Сдвоенный термостат, диапазон температур для NC контакта: 10-50°C; дляNO: 20-80°C"

        End If
        If ComboBox16.Text = "С фиксированной установкой +5 °С, NC" Then
            ArtTermV = "R5THRF05 - Термостат с фиксированной установкой, NC контакт, температура: 5°C"

        End If
        If ComboBox16.Text = "С фиксированной установкой +35 °С, NO" Then
            ArtTermV = "R5THVF35 - Термостат с фиксированной установкой, NO контакт, температура: 35°C"

        End If
        If ComboBox16.Text = "С фиксированной установкой +50 °С, NO" Then
            ArtTermV = "R5THVF50 - Термостат с фиксированной установкой, NO контакт, температура: 50°C"

        End If
        If ComboBox16.Text = "Гигротерм NO/NC" Then
            ArtTermV = "R5ETUH22 - Гигротермостат электронный T: 10-50°C, rH: 30-90%, 230V"

        End If
        If ComboBox16.Text = "не требуется" Then
            ArtTermV = ""

        End If
    End Sub

    Private Sub ViborArtPe4Klemmnoi()
        If RadioButton7.Checked = True And Ph1 <= 25 Then
            ArtPe4 = "R5SHT025 - Обогреватель с клеммной колодкой,  P=25W"
        End If
        If RadioButton7.Checked = True And Ph1 > 25 And Ph1 <= 50 Then
            ArtPe4 = "R5SHT050 - Обогреватель с клеммной колодкой,  P=50W"
        End If
        If RadioButton7.Checked = True And Ph1 > 50 And Ph1 <= 75 Then
            ArtPe4 = "R5SHT075 - Обогреватель с клеммной колодкой,  P=75W"
        End If
        If RadioButton7.Checked = True And Ph1 > 75 And Ph1 <= 100 Then
            ArtPe4 = "R5SHT100 - Обогреватель с клеммной колодкой,  P=100W"
        End If
        If RadioButton7.Checked = True And Ph1 > 100 And Ph1 <= 150 Then
            ArtPe4 = "R5SHT150 - Обогреватель с клеммной колодкой,  P=150W"
        End If
        If RadioButton7.Checked = True And Ph1 > 150 And Ph1 <= 200 Then
            ArtPe4 = "2шт. R5SHT100 - Обогреватель с клеммной колодкой,  P=100W"
        End If
        If RadioButton7.Checked = True And Ph1 > 200 And Ph1 <= 300 Then
            ArtPe4 = "2шт. R5SHT150 - Обогреватель с клеммной колодкой,  P=150W"
        End If
        ' Above 300 W no article is written, so ArtPe4 keeps its previous value. Instead the user
        ' is told to use a fan heater and RadioButton5 is selected.
        If RadioButton7.Checked = True And Ph1 > 300 Then
            MsgBox("Для данной мощности рекомендуется применять обогреватели с встроенным вентилятором")
            RadioButton5.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' ComboBox4 is locked first on every call, so it stays locked unless the 75–600 W band below
    ''' unlocks it again.
    ''' </summary>
    Private Sub ViborArtPe4Kompaktnoi()
        ComboBox4.Enabled = False
        ComboBox4.BackColor = Color.LightGray

        ' Up to 75 W the heater needs no voltage choice. The code writes "без вентилятора" into
        ' ComboBox4 and picks the article from power alone.
        If RadioButton6.Checked = True And Ph1 <= 5 Then
            ComboBox4.Text = "без вентилятора"
            ArtPe4 = "R5MHT5 - Компактный обогреватель с кабелем, P=5W"

        End If
        If RadioButton6.Checked = True And Ph1 > 5 And Ph1 <= 15 Then
            ComboBox4.Text = "без вентилятора"
            ArtPe4 = "R5MHT15 - Компактный обогреватель с кабелем, P=15W"

        End If
        If RadioButton6.Checked = True And Ph1 > 15 And Ph1 <= 30 Then
            ComboBox4.Text = "без вентилятора"
            ArtPe4 = "R5MHT30 - Компактный обогреватель с кабелем, P=30W"

        End If
        If RadioButton6.Checked = True And Ph1 > 30 And Ph1 <= 75 Then
            ComboBox4.Text = "без вентилятора"
            ArtPe4 = "R5MHT75 - Компактный обогреватель с кабелем и вентилятором, P=75W"

        End If
        ' From 75 to 600 W the article depends on both power and the voltage chosen in ComboBox4.
        ' If ComboBox4 still reads neither "24 AC/DC" nor "230 AC", for example "без вентилятора"
        ' left from a lower power, no branch matches and ArtPe4 keeps its earlier value.
        If RadioButton6.Checked = True And Ph1 > 75 And Ph1 <= 600 Then
            ComboBox4.Enabled = True
            ComboBox4.BackColor = Color.White

        End If

        If RadioButton6.Checked = True And Ph1 > 75 And Ph1 <= 100 And ComboBox4.Text = "24 AC/DC" Then
            ArtPe4 = "R5MHT100 - Компактный обогреватель с кабелем и вентилятором, P=100W"

        End If
        If RadioButton6.Checked = True And Ph1 > 100 And Ph1 <= 150 And ComboBox4.Text = "24 AC/DC" Then
            ArtPe4 = "R5MHT150 - Компактный обогреватель с кабелем и вентилятором, P=150W"

        End If
        If RadioButton6.Checked = True And Ph1 > 150 And Ph1 <= 230 And ComboBox4.Text = "24 AC/DC" Then
            ArtPe4 = "R5MHT230 - Компактный обогреватель с кабелем и вентилятором, P=230W"

        End If
        If RadioButton6.Checked = True And Ph1 > 230 And Ph1 <= 300 And ComboBox4.Text = "24 AC/DC" Then
            ArtPe4 = "R5MHT300 - Компактный обогреватель с кабелем и вентилятором, P=300W"

        End If
        ' Above 300 W two units are used. Example: Ph1 = 400 with "24 AC/DC" skips the single-unit
        ' bands and gives two 230 W heaters, since 300 < 400 ≤ 460.
        If RadioButton6.Checked = True And Ph1 > 300 And Ph1 <= 460 And ComboBox4.Text = "24 AC/DC" Then
            ArtPe4 = "2шт. R5MHT230 - Компактный обогреватель с кабелем и вентилятором, P=230W"

        End If
        If RadioButton6.Checked = True And Ph1 > 460 And Ph1 <= 600 And ComboBox4.Text = "24 AC/DC" Then
            ArtPe4 = "2шт. R5MHT300 - Компактный обогреватель с кабелем и вентилятором, P=300W"

        End If

        If RadioButton6.Checked = True And Ph1 > 75 And Ph1 <= 100 And ComboBox4.Text = "230 AC" Then
            ArtPe4 = "R5MHT100S - Компактный обогреватель с кабелем и вентилятором, P=100W, 230V"

        End If
        If RadioButton6.Checked = True And Ph1 > 100 And Ph1 <= 150 And ComboBox4.Text = "230 AC" Then
            ArtPe4 = "R5MHT150S - Компактный обогреватель с кабелем и вентилятором, P=150W, 230V"

        End If
        If RadioButton6.Checked = True And Ph1 > 150 And Ph1 <= 230 And ComboBox4.Text = "230 AC" Then
            ArtPe4 = "R5MHT230S - Компактный обогреватель с кабелем и вентилятором, P=230W, 230V"

        End If
        If RadioButton6.Checked = True And Ph1 > 230 And Ph1 <= 300 And ComboBox4.Text = "230 AC" Then
            ArtPe4 = "R5MHT300S - Компактный обогреватель с кабелем и вентилятором, P=300W, 230V"

        End If
        If RadioButton6.Checked = True And Ph1 > 300 And Ph1 <= 460 And ComboBox4.Text = "230 AC" Then
            ArtPe4 = "2шт. R5MHT230S - Компактный обогреватель с кабелем и вентилятором, P=230W, 230V"

        End If
        If RadioButton6.Checked = True And Ph1 > 460 And Ph1 <= 600 And ComboBox4.Text = "230 AC" Then
            ArtPe4 = "2шт. R5MHT300S - Компактный обогреватель с кабелем и вентилятором, P=300W, 230V"

        End If

        ' Above 600 W the compact heater is refused. ArtPe4 is left unchanged and the choice moves
        ' to RadioButton5.
        If RadioButton6.Checked = True And Ph1 > 600 Then
            MsgBox("Для данных мощностей не рекомендуется применять компактный обогреватель")
            RadioButton5.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Starts by hiding and locking ComboBox12 and hiding TextBox11. The power check below then
    ''' decides which of the two is shown. These visibility steps run even when RadioButton5 is not
    ''' checked.
    ''' </summary>
    Private Sub ViborArtPe4sVent()
        ComboBox12.Enabled = False
        ComboBox12.Visible = False
        TextBox11.Visible = False
        ComboBox12.BackColor = Color.LightGray

        If Ph1 <= 1000 Then
            ComboBox12.Visible = True
            ComboBox12.Enabled = True
            ComboBox12.BackColor = Color.White
        End If

        If RadioButton5.Checked = True And ComboBox12.Text = "230 AC" And Ph1 <= 250 Then
            TextBox10.Text = "230 AC"
            ArtPe4 = "R5FSHT250 - Обогреватель с клеммной колодкой и вентилятором, P=250W, 230V"
        End If
        If RadioButton5.Checked = True And ComboBox12.Text = "230 AC" And Ph1 > 250 And Ph1 <= 500 Then
            TextBox10.Text = "230 AC"
            ArtPe4 = "R5FSHT500 - Обогреватель с клеммной колодкой и вентилятором, P=500W, 230V"
        End If
        If RadioButton5.Checked = True And ComboBox12.Text = "230 AC" And Ph1 > 500 And Ph1 <= 750 Then
            TextBox10.Text = "230 AC"
            ArtPe4 = "R5FSHT750 - Обогреватель с клеммной колодкой и вентилятором, P=750W, 230V"
        End If
        If RadioButton5.Checked = True And ComboBox12.Text = "230 AC" And Ph1 > 750 And Ph1 <= 1000 Then
            TextBox10.Text = "230 AC"
            ArtPe4 = "2шт. R5FSHT500 - Обогреватель с клеммной колодкой и вентилятором, P=500W, 230V"
        End If

        If RadioButton5.Checked = True And ComboBox12.Text = "110 AC" And Ph1 <= 250 Then
            TextBox10.Text = "110 AC"
            ArtPe4 = "R5FSHT251 - Обогреватель с клеммной колодкой и вентилятором, P=250W, 110V"
        End If
        If RadioButton5.Checked = True And ComboBox12.Text = "110 AC" And Ph1 > 250 And Ph1 <= 500 Then
            TextBox10.Text = "110 AC"
            ArtPe4 = "R5FSHT501 - Обогреватель с клеммной колодкой и вентилятором, P=500W, 110V"
        End If
        If RadioButton5.Checked = True And ComboBox12.Text = "110 AC" And Ph1 > 500 And Ph1 <= 750 Then
            TextBox10.Text = "110 AC"
            ArtPe4 = "R5FSHT751 - Обогреватель с клеммной колодкой и вентилятором, P=750W, 110V"
        End If
        If RadioButton5.Checked = True And ComboBox12.Text = "110 AC" And Ph1 > 750 And Ph1 <= 1000 Then
            TextBox10.Text = "110 AC"
            ArtPe4 = "2шт. R5FSHT501 - Обогреватель с клеммной колодкой и вентилятором, P=500W, 110V"
        End If
        ''''Мощности больше 1000 без термостата
        If Ph1 > 1000 Then
            ComboBox12.Visible = False
            TextBox11.Visible = True
            ComboBox12.Enabled = False
            ComboBox12.BackColor = Color.LightGray
        End If
        If RadioButton5.Checked = True And Ph1 > 1000 And Ph1 <= 1200 Then
            TextBox10.Text = "230 AC"
            ArtPe4 = "R5FPH1200 - Обогреватель на повышенные мощности без термостата, P=1200W"
        End If
        If RadioButton5.Checked = True And Ph1 > 1200 And Ph1 <= 1500 Then
            TextBox10.Text = "230 AC"
            ArtPe4 = "R5FPH1500 - Обогреватель на повышенные мощности без термостата, P=1500W"
        End If
        If RadioButton5.Checked = True And Ph1 > 1500 And Ph1 <= 2000 Then
            TextBox10.Text = "230 AC"
            ArtPe4 = "R5FPH2000 - Обогреватель на повышенные мощности без термостата, P=2000W"
        End If
        ' Above 2000 W pairs of high-power units are used: 2000–2400 gives two 1200 W units,
        ' 2400–3000 gives two 1500 W units, and 3000–4000 gives two 2000 W units.
        If RadioButton5.Checked = True And Ph1 > 2000 And Ph1 <= 2400 Then
            TextBox10.Text = "230 AC"
            ArtPe4 = "2шт. R5FPH1200 - Обогреватель на повышенные мощности без термостата, P=1200W"
        End If
        If RadioButton5.Checked = True And Ph1 > 2400 And Ph1 <= 3000 Then
            TextBox10.Text = "230 AC"
            ArtPe4 = "2шт. R5FPH1500 - Обогреватель на повышенные мощности без термостата, P=1500W"
        End If
        If RadioButton5.Checked = True And Ph1 > 3000 And Ph1 <= 4000 Then
            TextBox10.Text = "230 AC"
            ArtPe4 = "2шт. R5FPH2000 - Обогреватель на повышенные мощности без термостата, P=2000W"
        End If

        ' Above 4000 W ArtPe4 receives a message string rather than an article, so anything that
        ' lists ArtPe4 shows that text.
        If RadioButton5.Checked = True And Ph1 > 4000 Then
            MsgBox("Для данной мощности отсутствует решение")
            ArtPe4 = "Для данной конфигурации обогревателя отсутствует решение. Свяжитесь с техподдержкой."
        End If

    End Sub

    Private Sub ViborArtTermostataPe4i()
        ' This is the same table as ViborArtTermostataVent, read from ComboBox6 instead of ComboBox16.
        If ComboBox6.Text = "Стандартный NC – для обогрева" Then
            ArtTermV = "R5THR2 - Термостат, NC контакт, диапазон температур: 0-60 °C"

        End If
        If ComboBox6.Text = "Стандартный NO – для вентиляции" Then
            ArtTermV = "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"

        End If
        If ComboBox6.Text = "Сдвоенный NO + NC" Then
            ArtTermV = "R5THRV13 - Сдвоенный термостат, диапазон температур для NC контакта: 10-50°C; дляNO: 20-80°C"

        End If
        If ComboBox6.Text = "С фиксированной установкой +5 °С, NC" Then
            ArtTermV = "R5THRF05 - Термостат с фиксированной установкой, NC контакт, температура: 5°C"

        End If
        If ComboBox6.Text = "С фиксированной установкой +35 °С, NO" Then
            ArtTermV = "R5THVF35 - Термостат с фиксированной установкой, NO контакт, температура: 35°C"

        End If
        If ComboBox6.Text = "С фиксированной установкой +50 °С, NO" Then
            ArtTermV = "R5THVF50 - Термостат с фиксированной установкой, NO контакт, температура: 50°C"

        End If
        If ComboBox6.Text = "Гигротерм NO/NC" Then
            ArtTermV = "R5ETUH22 - Гигротермостат электронный T: 10-50°C, rH: 30-90%, 230V"

        End If
        If ComboBox6.Text = "не требуется" Then
            ArtTermV = ""

        End If

    End Sub

    ''' <summary>
    ''' Only two ComboBox7 texts are handled. Any other text leaves ArtGiro unchanged.
    ''' </summary>
    Private Sub ViborArtGiro()
        If ComboBox7.Text = "Стандартный NO/NC" Then
            ArtGiro = "R5MUH01 - Механический гигростат, диапазон: 10-90% RH"

        End If
        If ComboBox7.Text = "не требуется" Then
            ArtGiro = ""

        End If
    End Sub

    ''' <summary>
    ''' The second option stores two article lines in one string, joined by vbNewLine. There is no
    ''' clearing branch, so text other than these two options leaves the previous ArtTeplit in
    ''' place.
    ''' </summary>
    Private Sub ViborArtTeplit()
        If ComboBox8.Text = "Утеплитель" Then
            ArtTeplit = "R5THP1001 - Утеплитель 1200 x 1000 мм, толщина 10мм (количество упаковок подбирается самостоятельно, согласно параметрам оболочки)"

        End If
        If ComboBox8.Text = "Утеплитель и алюминиевая лента" Then
            ArtTeplit = "R5THP1001 - Утеплитель 1200 x 1000 мм, толщина 10мм (количество упаковок подбирается самостоятельно, согласно параметрам оболочки)" & vbNewLine & "R5ALTP25 - Алюминиевая лента, Ш=50мм, длина 25м"

        End If
    End Sub
#End Region

    ''' <summary>
    ''' Switching to ceiling mounting hides check boxes 10, 12 and 13 and also unchecks them, so
    ''' options that can no longer be seen do not stay selected. Switching back to wall mounting
    ''' shows them again unchecked.
    ''' </summary>
    Private Sub ComboBox13_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox13.SelectedIndexChanged
        If ComboBox13.Text = "Навесной" Then
            PictureBox46.Visible = False
            PictureBox45.Visible = True
            CheckBox10.Visible = True
            CheckBox12.Visible = True
            CheckBox13.Visible = True
        End If
        If ComboBox13.Text = "Потолочный" Then
            PictureBox45.Visible = False
            PictureBox46.Visible = True
            CheckBox10.Visible = False
            CheckBox12.Visible = False
            CheckBox13.Visible = False
            CheckBox10.Checked = False
            CheckBox12.Checked = False
            CheckBox13.Checked = False
        End If
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ViborArtPe4()
    End Sub

    ''' <summary>
    ''' Every change of the compact heater's voltage re-runs heater selection, so ArtPe4 follows the
    ''' new ComboBox4 choice.
    ''' </summary>
    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        ViborArtPe4()
    End Sub

    ''' <summary>
    ''' Builds the report before adding TabPage5 to the tab control.
    ''' </summary>
    Private Sub ListOt4eta()
        Ot4etOformitb()
        TabControl1.TabPages.Add(TabPage5)
    End Sub
    ''' <summary>
    ''' The report is rebuilt each time its tab is entered, so it reflects the current selections,
    ''' and entering the tab enables the export menu item.
    ''' </summary>
    Private Sub TabPage5_enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage5.Enter
        Ot4etOformitb()
        ЭкспортОтчетаToolStripMenuItem.Enabled = True
    End Sub
    ''' <summary>
    ''' TabPage5 is added only while the control holds four tabs or fewer. Then, when none of check
    ''' boxes 3, 4, 6 and 7 is ticked, the page is removed and export is disabled. Example: with
    ''' four tabs and all four boxes clear, the page is added and immediately removed again.
    ''' </summary>
    Private Sub DobavitbListOt4eta()
        chiclovkladok = TabControl1.TabCount
        If chiclovkladok <= 4 Then
            TabControl1.TabPages.Add(TabPage5)
        End If
        If CheckBox4.Checked = False And CheckBox3.Checked = False And CheckBox6.Checked = False And CheckBox7.Checked = False Then
            TabControl1.TabPages.Remove(TabPage5)
            ЭкспортОтчетаToolStripMenuItem.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' PictureBox48, 50 and 52 step back one tab, and PictureBox47, 49 and 51 step forward. Each
    ''' writes the current index into the shared field cuclo and selects the neighbour. These
    ''' buttons therefore assume a tab exists on that side: back is not used from the first tab and
    ''' forward is not used from the last.
    ''' </summary>
    Private Sub PictureBox48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox48.Click
        cuclo = TabControl1.SelectedIndex
        TabControl1.SelectedTab = TabControl1.TabPages.Item(cuclo - 1)
    End Sub

    Private Sub PictureBox47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox47.Click
        cuclo = TabControl1.SelectedIndex
        TabControl1.SelectedTab = TabControl1.TabPages.Item(cuclo + 1)
    End Sub

    Private Sub PictureBox50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox50.Click
        cuclo = TabControl1.SelectedIndex
        TabControl1.SelectedTab = TabControl1.TabPages.Item(cuclo - 1)
    End Sub

    Private Sub PictureBox49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox49.Click
        cuclo = TabControl1.SelectedIndex
        TabControl1.SelectedTab = TabControl1.TabPages.Item(cuclo + 1)
    End Sub

    Private Sub PictureBox52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox52.Click
        cuclo = TabControl1.SelectedIndex
        TabControl1.SelectedTab = TabControl1.TabPages.Item(cuclo - 1)
    End Sub

    Private Sub PictureBox51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox51.Click
        cuclo = TabControl1.SelectedIndex
        TabControl1.SelectedTab = TabControl1.TabPages.Item(cuclo + 1)
    End Sub
End Class
