''' <summary>
''' The form turns the number typed in Form1.TextBox7 into a rounded airflow figure and shows a
''' matching fan, grille and thermostat kit in RichTextBox1. When the form's visibility changes, it
''' fills in a default kit using a fixed factor of 3.1 and a divisor of 15. Button3 reads the combo
''' boxes and sets the form-level fields w, f, t and v in that order. It then hands control to one
''' selection routine chosen by mounting, design and voltage. Each routine reads only v, toggles the
''' two picture boxes and writes the kit text. Button1 copies the kit text and the selections into a
''' copy of the Report.xls template through late-bound Excel automation.
''' </summary>
Public Class Form3
    ''' <summary>
    ''' Assigning TextBox text to this Integer relies on implicit conversion. Text that is not a
    ''' number throws there, and both calculating handlers catch it.
    ''' </summary>
    Dim w As Integer
    Dim t As Integer
    ''' <summary>
    ''' Button3 sets this only when ComboBox2 holds one of its five exact strings. Any other text
    ''' leaves the previous value, which is 3.1 once the visibility handler has run.
    ''' </summary>
    Dim f As Double
    ''' <summary>
    ''' This is the rounded airflow that every ViborArtVent routine and the visibility handler
    ''' compare against their band limits.
    ''' </summary>
    Dim v As Integer
    ''' <summary>
    ''' These three strings are compared with exact equality against literal Russian texts and
    ''' en-dash ranges. A text that differs in any character selects nothing.
    ''' </summary>
    Dim ustanovka As String
    Dim napryajenie As String
    Dim visota As String

    Private Sub Button1_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' VisibleChanged fires when the form is hidden as well as when it is shown, so the default kit
    ''' is recalculated both ways. It ignores the combo boxes and always uses f = 3.1 and t = 15.
    ''' </summary>
    Private Sub Form3_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged

        Try
                w = Form1.TextBox7.Text
                f = 3.1
                t = 15
                ' For example, w = 300 gives 300 × 3.1 / 15 = 62.0, so v = 62 and the 200/220 side
                ' fan is shown. CInt rounds to the nearest integer, with halves going to the even
                ' neighbour.
                v = CInt(w * f / t)

                ' Each band takes its upper limit, so the bands meet end to end; a v of 0 or below
                ' matches no branch and leaves the previous text in place.
                If v > 0 And v <= 12 Then
                    RichTextBox1.Text = "R5KV08230 - Вентилятор c решёткой и фильтром, 12/15  м3/час, 230В" & vbNewLine & "R5KF08 - Вентиляционная решётка с фильтром, 106,5 x 106,5 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
                End If

                If v > 12 And v <= 45 Then
                    RichTextBox1.Text = "R5KV12230 - Вентилятор c решёткой и фильтром, 45/50  м3/час, 230В" & vbNewLine & "R5KF12 - Вентиляционная решётка с фильтром, 150 x 150 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
                End If

                If v > 45 And v <= 200 Then
                    RichTextBox1.Text = "R5KVL15230 - Вентилятор c решёткой и фильтром, 200/220  м3/час, 230В" & vbNewLine & "R5KF15 - Вентиляционная решётка с фильтром, 250 x 250 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
                End If


                If v > 200 And v <= 230 Then
                    RichTextBox1.Text = "R5KV15230 - Вентилятор c решёткой и фильтром, 230/270  м3/час, 230В" & vbNewLine & "R5KF15 - Вентиляционная решётка с фильтром, 250 x 250 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
                End If


                If v > 230 And v <= 520 Then
                    RichTextBox1.Text = "R5KV20230 - Вентилятор c решёткой и фильтром, 520/580  м3/час, 230В" & vbNewLine & "R5KF20 - Вентиляционная решётка с фильтром, 325 x 325 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
                End If


                If v > 520 And v <= 710 Then
                    RichTextBox1.Text = "R5KVL20230 - Вентилятор c решёткой и фильтром, 710/800  м3/час, 230В" & vbNewLine & "R5KF20 - Вентиляционная решётка с фильтром, 325 x 325 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
                End If


                ' Above 710 the side-mount table has run out, so this branch switches to the roof
                ' picture. It sets ComboBox1 to "сверху", so a later Button3 click will dispatch
                ' to a roof routine. It lists the 1500 m3/h roof fan with two grilles.
                If v > 710 And v <= 1500 Then
                    PictureBox2.Visible = False
                    PictureBox1.Visible = True
                    ComboBox1.Text = "сверху"
                    RichTextBox1.Text = "R5RTF1500A - Потолочный вентилятор, 1500 м3/час, 230 В, IP44" & vbNewLine & "R5KF20 - Вентиляционная решётка с фильтром, 325 x 325 мм" & vbNewLine & "R5KF20 - Вентиляционная решётка с фильтром, 325 x 325 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
                End If

                ' Above 1500 only the message appears, and RichTextBox1 keeps whatever text it
                ' held before.
                If v > 1500 Then MsgBox("Вне диапазона")

        Catch ex As Exception
            ' Any failure in this handler, such as non-numeric text in Form1.TextBox7, ends up
            ' here. Neither the text nor the pictures change.
            MsgBox("error")
        End Try
    End Sub


    ''' <summary>
    ''' This handler recomputes v from the user's choices and then runs at most one selection
    ''' routine or message. Each dispatch line tests a different combination of mounting, design and
    ''' voltage, so no two can match together.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Try

        ' The conversions come first, so a bad heat value or divisor skips all of the dispatching
        ' and falls to the Catch.
        w = Form1.TextBox7.Text
        ustanovka = ComboBox1.Text
        napryajenie = ComboBox5.Text
        visota = ComboBox2.Text
        ' CInt throws on text that is not a number, and a typed 0 makes the Double quotient
        ' infinite, so CInt below throws OverflowException; the Catch asks for the parameters.
        t = CInt(ComboBox4.Text)

        ' The five altitude bands map to factors from 3.1 to 3.5 in steps of 0.1. The strings use
        ' an en dash, so the combo box items must match it exactly.
        If visota = "0–100" Then
            f = 3.1
        End If

        If visota = "100–250" Then
            f = 3.2
        End If


        If visota = "250–500" Then
            f = 3.3
        End If

        If visota = "500–750" Then
            f = 3.4
        End If

        If visota = "750–1000" Then
            f = 3.5
        End If

        ' Required airflow in m3/h is the heat load times the altitude factor, divided by the
        ' allowed temperature rise. For example, 500 with "250–500" (f = 3.3) and a rise of 20
        ' gives 82.5. CInt rounds half to even, so v = 82, and ViborArtVentSboku230 then picks the 200/220 fan.
        ' The ViborArtVent routines read v, so it must be set before the dispatch below.
        v = CInt(w * f / t)

        ' A combination not listed below, such as an empty design or voltage box, produces no
        ' message and leaves the previous kit text in place.
        If ustanovka = "сбоку" And ComboBox3.Text = "стандартное" And napryajenie = "230 AC" Then ViborArtVentSboku230()
        If ustanovka = "сбоку" And ComboBox3.Text = "ЭМС" And napryajenie = "230 AC" Then ViborArtVentEMC230()

        If ustanovka = "сверху" And ComboBox3.Text = "стандартное" And napryajenie = "230 AC" Then ViborArtVentSverhu230()
        If ustanovka = "сверху" And ComboBox3.Text = "стандартное" And napryajenie = "115 AC" Then ViborArtVentSverhu115()
        If ustanovka = "сбоку" And ComboBox3.Text = "стандартное" And napryajenie = "115 AC" Then ViborArtVentSboku115()
        If ustanovka = "сбоку" And ComboBox3.Text = "ЭМС" And napryajenie = "115 AC" Then ViborArtVentEMC115()
        ' Roof mounting with either DC voltage only shows a message. The picture boxes and
        ' RichTextBox1 keep their previous state.
        If ustanovka = "сверху" And ComboBox3.Text = "стандартное" And napryajenie = "48 DC" Then MsgBox("Для потолочных вентиляторов не предусмотрено использование постоянного напряжения")
        If ustanovka = "сверху" And ComboBox3.Text = "стандартное" And napryajenie = "24 DC" Then MsgBox("Для потолочных вентиляторов не предусмотрено использование постоянного напряжения")

        If ustanovka = "сбоку" And ComboBox3.Text = "стандартное" And napryajenie = "48 DC" Then ViborArtVentSboku48DC()
        If ustanovka = "сбоку" And ComboBox3.Text = "ЭМС" And napryajenie = "48 DC" Then ViborArtVentEMC48DC()

        If ustanovka = "сбоку" And ComboBox3.Text = "стандартное" And napryajenie = "24 DC" Then ViborArtVentSboku24DC()
        If ustanovka = "сбоку" And ComboBox3.Text = "ЭМС" And napryajenie = "24 DC" Then ViborArtVentEMC24DC()

        ' This test ignores the voltage, so roof mounting with EMC design is rejected for every
        ' voltage with the same message.
        If ustanovka = "сверху" And ComboBox3.Text = "ЭМС" Then MsgBox("Для потолочных вентиляторов не предусмотрено ЭМС исполнение")

        Catch ex As Exception
            MsgBox("Пожалуйста заполните все необходимые параметры")
        End Try
    End Sub

    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Both pictures open Form6. The selection routines decide which of the two is visible.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Form6.Show()
    End Sub

    Private Sub ViborArtVentSboku230()
        ' Side-mount routines show PictureBox2 and hide PictureBox1, and roof-mount routines do
        ' the reverse. This happens before any band check, so the picture switches even when v is
        ' out of range.
        PictureBox2.Visible = True
        PictureBox1.Visible = False
        ' The upper limits 12, 45, 200, 230, 520 and 710 are tested with a strict lower bound and
        ' an inclusive upper bound. For example, v = 230 falls in the band above 200 up to 230 and
        ' gives the 230/270 fan, while v = 231 gives the 520/580 fan.
        If v > 0 And v <= 12 Then
            RichTextBox1.Text = "R5KV08230 - Вентилятор c решёткой и фильтром, 12/15  м3/час, 230В" & vbNewLine & "R5KF08 - Вентиляционная решётка с фильтром, 106,5 x 106,5 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
        End If

        If v > 12 And v <= 45 Then
            RichTextBox1.Text = "R5KV12230 - Вентилятор c решёткой и фильтром, 45/50  м3/час, 230В" & vbNewLine & "R5KF12 - Вентиляционная решётка с фильтром, 150 x 150 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
        End If

        If v > 45 And v <= 200 Then
            RichTextBox1.Text = "R5KVL15230 - Вентилятор c решёткой и фильтром, 200/220  м3/час, 230В" & vbNewLine & "R5KF15 - Вентиляционная решётка с фильтром, 250 x 250 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
        End If

        If v > 200 And v <= 230 Then
            RichTextBox1.Text = "R5KV15230 - Вентилятор c решёткой и фильтром, 230/270  м3/час, 230В" & vbNewLine & "R5KF15 - Вентиляционная решётка с фильтром, 250 x 250 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
        End If

        If v > 230 And v <= 520 Then
            RichTextBox1.Text = "R5KV20230 - Вентилятор c решёткой и фильтром, 520/580  м3/час, 230В" & vbNewLine & "R5KF20 - Вентиляционная решётка с фильтром, 325 x 325 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
        End If

        If v > 520 And v <= 710 Then
            RichTextBox1.Text = "R5KVL20230 - Вентилятор c решёткой и фильтром, 710/800  м3/час, 230В" & vbNewLine & "R5KF20 - Вентиляционная решётка с фильтром, 325 x 325 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
        End If

        ' A v of 0 or below matches no band and shows no message, so the earlier kit text stays.
        If v > 710 Then MsgBox("Вне диапазона")
    End Sub

    Private Sub ViborArtVentSverhu230()
        PictureBox2.Visible = False
        PictureBox1.Visible = True
        ' The roof table has two bands. For example, v = 420 still gets the 420/460 filtering roof
        ' fan, and v = 421 gets the 1500 m3/h fan with two grilles.
        If v > 0 And v <= 420 Then
            RichTextBox1.Text = "R5KTEV230 - Потолочный фильтрующий вентилятор, 420/460 м3/час, 230 В" & vbNewLine & "R5KF20 - Вентиляционная решётка с фильтром, 325 x 325 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"

        End If

        If v > 420 And v <= 1500 Then
            RichTextBox1.Text = "R5RTF1500A - Потолочный вентилятор, 1500 м3/час, 230 В, IP44" & vbNewLine & "R5KF20 - Вентиляционная решётка с фильтром, 325 x 325 мм" & vbNewLine & "R5KF20 - Вентиляционная решётка с фильтром, 325 x 325 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
        End If

        If v > 1500 Then MsgBox("Вне диапазона")
    End Sub

    Private Sub ViborArtVentSverhu115()
        PictureBox2.Visible = False
        PictureBox1.Visible = True
        ' The 115 V roof table has a single fan, so anything above 460 is out of range. There is
        ' no 1500 m3/h alternative here.
        If v > 0 And v <= 460 Then
            RichTextBox1.Text = "R5KTEV115 - Потолочный фильтрующий вентилятор, 420/460 м3/час, 115 В" & vbNewLine & "R5KF20 - Вентиляционная решётка с фильтром, 325 x 325 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
        End If
        If v > 460 Then
            MsgBox("Вне диапазона")
        End If
    End Sub

    ''' <summary>
    ''' This covers side mounting, standard design and 115 V AC. Its band limits differ from ViborArtVentSboku230's
    ''' because the 115 V fans have their own ratings.
    ''' </summary>
    Private Sub ViborArtVentSboku115()
        PictureBox2.Visible = True
        PictureBox1.Visible = False

        ' For example, v = 300 falls above 270 and up to 580, so the 520/580 115 V fan and the 325
        ' mm grille are listed. The 230 V table would give the same fan family only up to 520.
        If v > 0 And v <= 15 Then
            RichTextBox1.Text = "R5KV08115 - Вентилятор c решёткой и фильтром, 12/15  м3/час, 115В" & vbNewLine & "R5KF08 - Вентиляционная решётка с фильтром, 106,5 x 106,5 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
        End If

        If v > 15 And v <= 50 Then
            RichTextBox1.Text = "R5KV12115 - Вентилятор с  решёткой и фильтром, 45/50 м3/час 115В" & vbNewLine & "R5KF12 - Вентиляционная решётка с фильтром, 150 x 150 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
        End If

        If v > 50 And v <= 270 Then
            RichTextBox1.Text = "R5KV15115 - Вентилятор c решёткой и фильтром, 230/270  м3/час, 115В" & vbNewLine & "R5KF15 - Вентиляционная решётка с фильтром, 250 x 250 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
        End If

        If v > 270 And v <= 580 Then
            RichTextBox1.Text = "R5KV20115 - Вентилятор c решёткой и фильтром, 520/580  м3/час, 115В" & vbNewLine & "R5KF20 - Вентиляционная решётка с фильтром, 325 x 325 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
        End If

        If v > 580 And v <= 820 Then
            RichTextBox1.Text = "R5KVL20115 - Вентилятор c решёткой и фильтром, 730/820  м3/час, 115В" & vbNewLine & "R5KF20 - Вентиляционная решётка с фильтром, 325 x 325 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
        End If

        If v > 820 Then MsgBox("Вне диапазона")
    End Sub

    Private Sub ViborArtVentSboku48DC()
        PictureBox2.Visible = True
        PictureBox1.Visible = False

        ' There is no 12/15 fan at 48 V, so even v = 1 gets the 45/50 fan. Above 270 the
        ' DC-specific out-of-range message is shown.
        If v > 0 And v <= 50 Then
            RichTextBox1.Text = "R5KV12048 - Вентилятор с  решёткой и фильтром, 45/50 м3/ч, 48В" & vbNewLine & "R5KF12 - Вентиляционная решётка с фильтром, 150 x 150 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
        End If

        If v > 50 And v <= 270 Then
            RichTextBox1.Text = "R5KV15048 - Вентилятор c решёткой и фильтром, 230/270  м3/ч, 48В" & vbNewLine & "R5KF15 - Вентиляционная решётка с фильтром, 250 x 250 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
        End If

        If v > 270 Then MsgBox("Вне диапазона для постоянного напряжения")

    End Sub

    Private Sub ViborArtVentSboku24DC()
        PictureBox2.Visible = True
        PictureBox1.Visible = False

        ' The 24 V table uses the limits 15, 50 and 270. For example, v = 16 selects the 45/50
        ' fan, and v = 271 selects nothing and shows the DC message.
        If v > 0 And v <= 15 Then
            RichTextBox1.Text = "R5KV08024 - Вентилятор c решёткой и фильтром, 12/15  м3/ч, 24В" & vbNewLine & "R5KF08 - Вентиляционная решётка с фильтром, 106,5 x 106,5 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
        End If

        If v > 15 And v <= 50 Then
            RichTextBox1.Text = "R5KV12024 - Вентилятор c решёткой и фильтром, 45/50  м3/ч, 24В" & vbNewLine & "R5KF12 - Вентиляционная решётка с фильтром, 150 x 150 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
        End If

        If v > 50 And v <= 270 Then
            RichTextBox1.Text = "R5KV15024 - Вентилятор c решёткой и фильтром, 230/270  м3/ч, 24В" & vbNewLine & "R5KF15 - Вентиляционная решётка с фильтром, 250 x 250 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
        End If

        If v > 270 Then MsgBox("Вне диапазона для постоянного напряжения")
    End Sub

    ''' <summary>
    ''' This is the EMC counterpart of ViborArtVentSboku230, but it has no 200/220 band; the whole range from 45 to
    ''' 230 goes to the 230/270 EMC fan.
    ''' </summary>
    Private Sub ViborArtVentEMC230()
        PictureBox2.Visible = True
        PictureBox1.Visible = False

        If v > 0 And v <= 12 Then
            RichTextBox1.Text = "R5KV082301 - Вентилятор с решёткой и фильтром ЭМС, 12/15  м3/ч, 230В" & vbNewLine & "R5KF081 - Вентиляционная решётка ЭМС, 106,5 x 106,5 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
        End If

        If v > 12 And v <= 45 Then
            RichTextBox1.Text = "R5KV122301 - Вентилятор с решёткой и фильтром ЭМС, 45/50  м3/ч, 230В" & vbNewLine & "R5KF121 - Вентиляционная решётка ЭМС, 150 x 150 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
        End If

        ' For example, v = 100, which the standard 230 V table maps to the 200/220 fan, gives the
        ' 230/270 EMC fan with the 250 mm EMC grille here.
        If v > 45 And v <= 230 Then
            RichTextBox1.Text = "R5KV152301 - Вентилятор с решёткой и фильтром ЭМС, 230/270  м3/ч, 230В" & vbNewLine & "R5KF151 - Вентиляционная решётка ЭМС, 250 x 250 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
        End If

        If v > 230 And v <= 520 Then
            RichTextBox1.Text = "R5KV202301 - Вентилятор с решёткой и фильтром ЭМС, 520/580  м3/ч, 230В" & vbNewLine & "R5KF201 - Вентиляционная решётка ЭМС, 325 x 325 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
        End If

        If v > 520 And v <= 710 Then
            RichTextBox1.Text = "R5KVL202301 - Вентилятор с решёткой и фильтром ЭМС, 710/800  м3/ч, 230В" & vbNewLine & "R5KF201 - Вентиляционная решётка ЭМС, 325 x 325 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
        End If

        If v > 710 Then MsgBox("Вне диапазона")

    End Sub

    ''' <summary>
    ''' This is the EMC counterpart of ViborArtVentSboku115, with the same band limits.
    ''' </summary>
    Private Sub ViborArtVentEMC115()
        PictureBox2.Visible = True
        PictureBox1.Visible = False

        ' For example, v = 600 falls above 580 and up to 820 and selects the 730/820 EMC fan.
        ' Every band pairs its fan with the matching EMC grille instead of the filter grille.
        If v > 0 And v <= 15 Then
            RichTextBox1.Text = "R5KV081151 - Вентилятор с решёткой и фильтром ЭМС, 12/15  м3/ч, 115В" & vbNewLine & "R5KF081 - Вентиляционная решётка ЭМС, 106,5 x 106,5 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
        End If

        If v > 15 And v <= 50 Then
            RichTextBox1.Text = "R5KV121151 - Вентилятор с решёткой и фильтром ЭМС, 45/50 м3/ч, 115В" & vbNewLine & "R5KF121 - Вентиляционная решётка ЭМС, 150 x 150 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
        End If

        If v > 50 And v <= 270 Then
            RichTextBox1.Text = "R5KV151151 - Вентилятор с решёткой и фильтром ЭМС, 230/270  м3/ч, 115В" & vbNewLine & "R5KF151 - Вентиляционная решётка ЭМС, 250 x 250 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
        End If

        If v > 270 And v <= 580 Then
            RichTextBox1.Text = "R5KV201151 - Вентилятор с решёткой и фильтром ЭМС, 520/580  м3/ч, 115В" & vbNewLine & "R5KF201 - Вентиляционная решётка ЭМС, 325 x 325 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
        End If

        If v > 580 And v <= 820 Then
            RichTextBox1.Text = "R5KVL201151 - Вентилятор с решёткой и фильтром ЭМС, 730/820  м3/ч, 115В" & vbNewLine & "R5KF201 - Вентиляционная решётка ЭМС, 325 x 325 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
        End If

        If v > 820 Then MsgBox("Вне диапазона")

    End Sub

    ''' <summary>
    ''' This is the EMC counterpart of ViborArtVentSboku48DC, with the same band limits.
    ''' </summary>
    Private Sub ViborArtVentEMC48DC()
        PictureBox2.Visible = True
        PictureBox1.Visible = False

        ' As in the standard 48 V table, the lowest band starts at the 45/50 fan, so v = 10 still
        ' selects it.
        If v > 0 And v <= 50 Then
            RichTextBox1.Text = "R5KV120481 - Вентилятор с решёткой и фильтром ЭМС, 45/50 м3/ч, 48В" & vbNewLine & "R5KF121 - Вентиляционная решётка ЭМС, 150 x 150 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
        End If

        If v > 50 And v <= 270 Then
            RichTextBox1.Text = "R5KV150481 - Вентилятор с решёткой и фильтром ЭМС, 230/270  м3/ч, 48В" & vbNewLine & "R5KF151 - Вентиляционная решётка ЭМС, 250 x 250 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
        End If
        If v > 270 Then MsgBox("Вне диапазона для постоянного напряжения")
    End Sub

    ''' <summary>
    ''' This is the EMC counterpart of ViborArtVentSboku24DC, with the same band limits.
    ''' </summary>
    Private Sub ViborArtVentEMC24DC()
        PictureBox2.Visible = True
        PictureBox1.Visible = False

        ' For example, v = 50 is the last value for the 45/50 EMC fan, and v = 51 moves to the
        ' 230/270 EMC fan.
        If v > 0 And v <= 15 Then
            RichTextBox1.Text = "R5KV080241 - Вентилятор с решёткой и фильтром ЭМС, 12/15  м3/ч, 24В" & vbNewLine & "R5KF081 - Вентиляционная решётка ЭМС, 106,5 x 106,5 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
        End If

        If v > 15 And v <= 50 Then
            RichTextBox1.Text = "R5KV120241 - Вентилятор с решёткой и фильтром ЭМС, 45/50  м3/ч, 24В" & vbNewLine & "R5KF121 - Вентиляционная решётка ЭМС, 150 x 150 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
        End If

        If v > 50 And v <= 270 Then
            RichTextBox1.Text = "R5KV150241 - Вентилятор с решёткой и фильтром ЭМС, 230/270  м3/ч, 24В" & vbNewLine & "R5KF151 - Вентиляционная решётка ЭМС, 250 x 250 мм" & vbNewLine & "R5THV2 - Термостат, NO контакт, диапазон температур: 0-60 °C"
        End If

        If v > 270 Then MsgBox("Вне диапазона для постоянного напряжения")
    End Sub


    Private Sub PictureBox1_Click_1(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Form6.Show()
    End Sub

    ''' <summary>
    ''' This handler exports the current kit and the selected parameters. It opens the template,
    ''' fills fixed cells and saves it under the name the user chose.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        Try

            Dim os As New SaveFileDialog

            os.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            os.Filter = "Книга Excel 97-2003 (*.xls)|*.xls"
            ' The dialog result is not checked. On cancel FileName stays empty and the test below
            ' ends the export before Excel is started.
            os.ShowDialog(Me)

            Dim temp As String

            temp = os.FileName

            If temp = "" Then Exit Sub

            Dim App As Object
            Dim Sheet, Book As Object
            ' Late binding through CreateObject needs an installed Excel. If it cannot be created,
            ' the Catch shows the export error with the exception message.
            App = CreateObject("Excel.Application")

            ' The template is read from the application's startup folder. SaveAs writes to the
            ' chosen path, so the template file stays as it was unless the user picked that same
            ' path.
            Book = App.Workbooks.open(Application.StartupPath & "\Report.xls")

            Sheet = Book.Worksheets(1)

            ' Cell C6 receives the whole kit text. D16 to D21 receive the Form1 value and the five
            ' combo texts in the order mounting, design, voltage, altitude and divisor. A6
            ' receives a second value from Form1.
            Sheet.Range("c6").Value = RichTextBox1.Text
            Sheet.Range("d16").Value = Form1.moch
            Sheet.Range("d17").Value = ComboBox1.Text
            Sheet.Range("d18").Value = ComboBox3.Text
            Sheet.Range("d19").Value = ComboBox5.Text
            Sheet.Range("d20").Value = ComboBox2.Text
            Sheet.Range("d21").Value = ComboBox4.Text

            Sheet.Range("a6").Value = Form1.oboryd

            ' The Excel window stays hidden, so the user only sees the finished file.
            App.visible = False
            ' The save dialog has already asked about overwriting, so Excel must not ask again.
            App.DisplayAlerts = False
            Book.SaveAs(temp)
            App.Quit()

            Sheet = vbNull
            Book = vbNull
            App = vbNull


        Catch ex As Exception
            MsgBox("Ошибка экспорта: " & ex.Message)
        End Try
    End Sub
End Class
