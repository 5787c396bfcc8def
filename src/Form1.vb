''' <summary>
''' Voltage-drop calculator window for a single run of wire. Dropdown handlers turn the chosen phase
''' system, conductor material, gauge standard, wire size and length unit into the shared fields
''' phase, q, r and format. Button1 reads the text boxes, combines them with those fields and writes
''' the results to Form2. Each field changes only when its dropdown's selection changes, so Button1
''' uses whatever value was stored last, and ComboBox6 must be chosen before ComboBox3 for the size
''' to be looked up in the right table. The panel and menu strip drag the window, and two menu items
''' close or minimise it.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Set while a mouse button is held down on the panel or menu strip; both MouseMove handlers
    ''' move the window only while it is True.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' Horizontal distance from the window's left edge to the cursor, in screen coordinates,
    ''' captured at MouseDown so the window keeps the same offset under the cursor while dragging.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer
    ''' <summary>
    ''' q is the material factor set by ComboBox2 and multiplied by length over area in the
    ''' resistance and drop formulas; voltage is the supply value read from TextBox1.
    ''' </summary>
    Dim q, voltage As Decimal
    ''' <summary>
    ''' 1 or 3, set only when ComboBox1 selects one of its two exact items; it stays 0 until then,
    ''' and Button1 multiplies the Label24 figure by it.
    ''' </summary>
    Dim phase As Integer
    ''' <summary>
    ''' r is the size value looked up from ComboBox3 and used as a diameter when the area is
    ''' computed; a is that area; l is the wire length after conversion to meters.
    ''' </summary>
    Dim r, a, l As Decimal
    ''' <summary>
    ''' 1 for meters and 2 for feet, set by ComboBox5; any other value leaves l unchanged in
    ''' Button1.
    ''' </summary>
    Dim format As Integer
    ''' <summary>
    ''' Results of one Button1 calculation, kept as fields so they persist between clicks; l1 is the
    ''' length exactly as entered, before unit conversion.
    ''' </summary>
    Dim l1, resistance, p, i, drop, pf, voltage2 As Decimal

    ''' <summary>
    ''' Starts a drag, using the same steps as MenuStrip1_MouseDown so either control can move the
    ''' window.
    ''' </summary>
    Private Sub TableLayoutPanel1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TableLayoutPanel1.MouseDown
        drag = True
        ' Example: with the window's Left at 100 and the cursor at screen X 150, mousex becomes
        ' 50.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top

    End Sub
    ''' <summary>
    ''' Repositions the window on each mouse move while dragging; without the drag check, merely
    ''' hovering over the panel would move the window.
    ''' </summary>
    Private Sub TableLayoutPanel1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TableLayoutPanel1.MouseMove
        If drag Then
            ' Continuing the example, when the cursor reaches X 200, Left becomes 200 - 50 = 150,
            ' so the window follows the cursor without jumping.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex

        End If

    End Sub
    ''' <summary>
    ''' Ends the drag, so later mouse moves over the panel leave the window where it is.
    ''' </summary>
    Private Sub TableLayoutPanel1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TableLayoutPanel1.MouseUp
        drag = False

    End Sub
    ''' <summary>
    ''' Same drag start as on the panel; both pairs of handlers share drag, mousex and mousey.
    ''' </summary>
    Private Sub MenuStrip1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MenuStrip1.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top

    End Sub
    Private Sub MenuStrip1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MenuStrip1.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex

        End If
    End Sub
    Private Sub MenuStrip1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MenuStrip1.MouseUp
        drag = False
    End Sub

    ''' <summary>
    ''' Closes this window from the menu.
    ''' </summary>
    Private Sub XToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XToolStripMenuItem.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Minimises the window instead of closing it.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Me.WindowState = FormWindowState.Minimized

    End Sub

    ''' <summary>
    ''' Relabels the shared input TextBox3 for either power or current and makes it visible; Button1
    ''' later reads the same box and interprets it from ComboBox4's selection. Neither branch hides
    ''' the controls again.
    ''' </summary>
    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        ' SelectedItem is compared with a String here; when nothing is selected, the comparison is
        ' False and nothing changes.
        If ComboBox4.SelectedItem = "Load Power" Then
            Label9.Text = "Load:"
            Label10.Text = "Watts"
            Label9.Visible = True
            TextBox3.Visible = True
            Label10.Visible = True
        End If

        ' Current mode: Button1 takes TextBox3 as amperes and derives power from it.
        If ComboBox4.SelectedItem = "Current" Then
            Label9.Text = "Amperage:"
            Label10.Text = "Amps"
            Label9.Visible = True
            TextBox3.Visible = True
            Label10.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Sets q from the material name; any other text leaves q at its previous value, or at 0 if no
    ''' material was ever chosen.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If ComboBox2.Text = "Copper" Then
            q = 0.023
        End If
        If ComboBox2.Text = "Aluminum" Then
            q = 0.037
        End If
    End Sub

    ''' <summary>
    ''' Maps the unit choice to format, which Button1 checks to decide whether to convert feet to
    ''' meters.
    ''' </summary>
    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        If ComboBox5.SelectedItem = "Meter" Then
            format = 1

        End If
        If ComboBox5.SelectedItem = "Feet" Then
            format = 2
        End If
    End Sub

    ''' <summary>
    ''' Looks up r for the size just chosen in ComboBox3, using the table for the standard currently
    ''' selected in ComboBox6. If the size text matches no case, r keeps its last value. r is set
    ''' only by this handler, so changing the standard without re-choosing a size leaves r from the
    ''' old table.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        ' Each standard has its own Select Case because the same size text, such as "1" or "10",
        ' maps to different values in the SWG and AWG tables.
        If ComboBox6.SelectedItem = "SWG" Then
            Select Case ComboBox3.Text
                Case "7/0"

                    r = 12.7
                Case "6/0"
                    r = 11.786
                Case "5/0"
                    r = 10.973
                Case "4/0"
                    r = 10.16
                Case "3/0"
                    r = 9.449
                Case "2/0"
                    r = 8.839
                Case "0"
                    r = 8.23
                Case "1"
                    r = 7.62
                Case "2"
                    r = 7.01
                Case "3"
                    r = 6.401
                Case "4"
                    r = 5.893
                Case "5"
                    r = 5.385
                Case "6"
                    r = 4.877
                Case "7"
                    r = 4.47
                Case "8"
                    r = 4.064
                Case "9"
                    r = 3.658
                Case "10"
                    r = 3.251
                Case "11"
                    r = 2.946
                Case "12"
                    r = 2.642
                Case "13"
                    r = 2.337
                Case "14"
                    r = 2.032
                Case "15"
                    r = 1.829
                Case "16"
                    r = 1.626
                Case "17"
                    r = 1.422
                Case "18"
                    r = 1.219
                Case "19"
                    r = 1.016
                Case "20"
                    r = 0.914
                Case "21"
                    r = 0.813
                Case "22"
                    r = 0.711
                Case "23"
                    r = 0.61
                Case "24"
                    r = 0.559
                Case "25"
                    r = 0.508
                Case "26"
                    r = 0.4572
                Case "27"
                    r = 0.4166
                Case "28"
                    r = 0.3759
                Case "29"
                    r = 0.3454
                Case "30"
                    r = 0.315
                Case "31"
                    r = 0.2946
                Case "32"
                    r = 0.2743
                Case "33"
                    r = 0.254
                Case "34"
                    r = 0.2337
                Case "35"
                    r = 0.2134
                Case "36"
                    r = 0.193
                Case "37"
                    r = 0.1727
                Case "38"
                    r = 0.1524
                Case "39"
                    r = 0.1321
                Case "40"
                    r = 0.1219
                Case "41"
                    r = 0.1118
                Case "42"
                    r = 0.1016
                Case "43"
                    r = 0.0914
                Case "44"
                    r = 0.0813
                Case "45"
                    r = 0.0711
                Case "46"
                    r = 0.061
                Case "47"
                    r = 0.0508
                Case "48"
                    r = 0.0406
                Case "49"
                    r = 0.0305
                Case "50"
                    r = 0.0254
            End Select
        End If
        ' The AWG size names combine two notations, such as "0000 4/0", and must match the items
        ' added by ComboBox6_SelectedIndexChanged exactly, or no case is hit.
        If ComboBox6.SelectedItem = "AWG" Then
            Select Case ComboBox3.Text
                Case "0000 4/0"
                    r = 11.684
                Case "000 3/0"
                    r = 10.405
                Case "00 2/0"
                    r = 9.266
                Case "0 1/0"
                    r = 8.251
                Case "1"
                    r = 7.348
                Case "2"
                    r = 6.544
                Case "3"
                    r = 5.827
                Case "4"
                    r = 5.189
                Case "5"
                    r = 4.621
                Case "6"
                    r = 4.115
                Case "7"
                    r = 3.665
                Case "8"
                    r = 3.264
                Case "9"
                    r = 2.906
                Case "10"
                    r = 2.588
                Case "11"
                    r = 2.305
                Case "12"
                    r = 2.053
                Case "13"
                    r = 1.828
                Case "14"
                    r = 1.628
                Case "15"
                    r = 1.45
                Case "16"
                    r = 1.291
                Case "17"
                    r = 1.15
                Case "18"
                    r = 1.024
                Case "19"
                    r = 0.912
                Case "20"
                    r = 0.812
                Case "21"
                    r = 0.723
                Case "22"
                    r = 0.644
                Case "23"
                    r = 0.573
                Case "24"
                    r = 0.511
                Case "25"
                    r = 0.455
                Case "26"
                    r = 0.405
                Case "27"
                    r = 0.361
                Case "28"
                    r = 0.321
                Case "29"
                    r = 0.286
                Case "30"
                    r = 0.255
                Case "31"
                    r = 0.227
                Case "32"
                    r = 0.202
                Case "33"
                    r = 0.18
                Case "34"
                    r = 0.16
                Case "35"
                    r = 0.143
                Case "36"
                    r = 0.127
                Case "37"
                    r = 0.113
                Case "38"
                    r = 0.101
                Case "39"
                    r = 0.0897
                Case "40"
                    r = 0.0799
            End Select
        End If
        ' The circular-mil branch matches on the item text exactly as
        ' ComboBox6_SelectedIndexChanged adds it.
        If ComboBox6.SelectedItem = "Circular mil." Then
            Select Case ComboBox3.Text
                Case "250"
                    r = 12.7
                Case "300"
                    r = 13.91
                Case "350"
                    r = 15.03
                Case "400"
                    r = 16.06
                Case "500"
                    r = 17.96
                Case "600"
                    r = 19.67
                Case "700"
                    r = 21.25
                Case "750"
                    r = 22
                Case "800"
                    r = 22.72
                Case "900"
                    r = 24.1
                Case "1000"
                    r = 25.4
                Case "1250"
                    r = 28.4
                Case "1500"
                    r = 31.11
                Case "1750"
                    r = 33.6
                Case "2000"
                    r = 35.92
            End Select


        End If
    End Sub

    ''' <summary>
    ''' Refills ComboBox3 with the sizes for the chosen standard, so that every item offered has a
    ''' matching case in ComboBox3_SelectedIndexChanged. The item strings here and the case labels
    ''' there must be kept in step.
    ''' </summary>
    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        If ComboBox6.SelectedItem = "SWG" Then
            ' Clearing first stops sizes from a previous standard from piling up alongside the new
            ' list.
            ComboBox3.Items.Clear()
            ComboBox3.Items.Add("7/0")
            ComboBox3.Items.Add("6/0")
            ComboBox3.Items.Add("5/0")
            ComboBox3.Items.Add("4/0")
            ComboBox3.Items.Add("3/0")
            ComboBox3.Items.Add("2/0")
            ComboBox3.Items.Add("0")
            ComboBox3.Items.Add("1")
            ComboBox3.Items.Add("2")
            ComboBox3.Items.Add("3")
            ComboBox3.Items.Add("4")
            ComboBox3.Items.Add("5")
            ComboBox3.Items.Add("6")
            ComboBox3.Items.Add("7")
            ComboBox3.Items.Add("8")
            ComboBox3.Items.Add("9")
            ComboBox3.Items.Add("10")
            ComboBox3.Items.Add("11")
            ComboBox3.Items.Add("12")
            ComboBox3.Items.Add("13")
            ComboBox3.Items.Add("14")
            ComboBox3.Items.Add("15")
            ComboBox3.Items.Add("16")
            ComboBox3.Items.Add("17")
            ComboBox3.Items.Add("18")
            ComboBox3.Items.Add("19")
            ComboBox3.Items.Add("20")
            ComboBox3.Items.Add("21")
            ComboBox3.Items.Add("22")
            ComboBox3.Items.Add("23")
            ComboBox3.Items.Add("24")
            ComboBox3.Items.Add("25")
            ComboBox3.Items.Add("26")
            ComboBox3.Items.Add("27")
            ComboBox3.Items.Add("28")
            ComboBox3.Items.Add("29")
            ComboBox3.Items.Add("30")
            ComboBox3.Items.Add("31")
            ComboBox3.Items.Add("32")
            ComboBox3.Items.Add("33")
            ComboBox3.Items.Add("34")
            ComboBox3.Items.Add("35")
            ComboBox3.Items.Add("36")
            ComboBox3.Items.Add("37")
            ComboBox3.Items.Add("38")
            ComboBox3.Items.Add("39")
            ComboBox3.Items.Add("40")
            ComboBox3.Items.Add("41")
            ComboBox3.Items.Add("42")
            ComboBox3.Items.Add("43")
            ComboBox3.Items.Add("44")
            ComboBox3.Items.Add("45")
            ComboBox3.Items.Add("46")
            ComboBox3.Items.Add("47")
            ComboBox3.Items.Add("48")
            ComboBox3.Items.Add("49")
            ComboBox3.Items.Add("50")
        End If
        If ComboBox6.SelectedItem = "AWG" Then
            ComboBox3.Items.Clear()
            ComboBox3.Items.Add("0000 4/0")
            ComboBox3.Items.Add("000 3/0")
            ComboBox3.Items.Add("00 2/0")
            ComboBox3.Items.Add("0 1/0")
            ComboBox3.Items.Add("1")
            ComboBox3.Items.Add("2")
            ComboBox3.Items.Add("3")
            ComboBox3.Items.Add("4")
            ComboBox3.Items.Add("5")
            ComboBox3.Items.Add("6")
            ComboBox3.Items.Add("7")
            ComboBox3.Items.Add("8")
            ComboBox3.Items.Add("9")
            ComboBox3.Items.Add("10")
            ComboBox3.Items.Add("11")
            ComboBox3.Items.Add("12")
            ComboBox3.Items.Add("13")
            ComboBox3.Items.Add("14")
            ComboBox3.Items.Add("15")
            ComboBox3.Items.Add("16")
            ComboBox3.Items.Add("17")
            ComboBox3.Items.Add("18")
            ComboBox3.Items.Add("19")
            ComboBox3.Items.Add("20")
            ComboBox3.Items.Add("21")
            ComboBox3.Items.Add("22")
            ComboBox3.Items.Add("23")
            ComboBox3.Items.Add("24")
            ComboBox3.Items.Add("25")
            ComboBox3.Items.Add("26")
            ComboBox3.Items.Add("27")
            ComboBox3.Items.Add("28")
            ComboBox3.Items.Add("29")
            ComboBox3.Items.Add("30")
            ComboBox3.Items.Add("31")
            ComboBox3.Items.Add("32")
            ComboBox3.Items.Add("33")
            ComboBox3.Items.Add("34")
            ComboBox3.Items.Add("35")
            ComboBox3.Items.Add("36")
            ComboBox3.Items.Add("37")
            ComboBox3.Items.Add("38")
            ComboBox3.Items.Add("39")
            ComboBox3.Items.Add("40")
        End If
        If ComboBox6.SelectedItem = "Circular mil." Then
            ComboBox3.Items.Clear()
            ComboBox3.Items.Add("250")
            ComboBox3.Items.Add("300")
            ComboBox3.Items.Add("350")
            ComboBox3.Items.Add("400")
            ComboBox3.Items.Add("500")
            ComboBox3.Items.Add("600")
            ComboBox3.Items.Add("700")
            ComboBox3.Items.Add("750")
            ComboBox3.Items.Add("800")
            ComboBox3.Items.Add("900")
            ComboBox3.Items.Add("1000")
            ComboBox3.Items.Add("1250")
            ComboBox3.Items.Add("1500")
            ComboBox3.Items.Add("1750")
            ComboBox3.Items.Add("2000")
        End If
    End Sub

    ''' <summary>
    ''' Validates the inputs, computes current, power, conductor area, resistance and voltage drop,
    ''' then shows the results on Form2. The shared fields phase, q, r and format must already have
    ''' been set by their dropdown handlers; Button1 checks only that the dropdown text is
    ''' non-empty.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The checks are nested in a fixed order (voltage, phase, material, standard, size,
        ' length, unit, mode, load, power factor), so only the first empty field is reported, by
        ' the matching Else message further down.
        If TextBox1.Text.Trim <> "" Then
            If ComboBox1.Text.Trim <> "" Then
                If ComboBox2.Text.Trim <> "" Then
                    If ComboBox6.Text.Trim <> "" Then
                        If ComboBox3.Text.Trim <> "" Then
                            If TextBox2.Text.Trim <> "" Then
                                If ComboBox5.Text.Trim <> "" Then
                                    If ComboBox4.Text.Trim <> "" Then
                                        If TextBox3.Text.Trim <> "" Then
                                            If TextBox4.Text.Trim <> "" Then
                                                ' SEtting and Collecting Values

                                                voltage = Val(TextBox1.Text)
                                                ' Val turns text with no leading number into 0
                                                ' instead of failing, so such input runs through the
                                                ' formulas as zero.
                                                l1 = Val(TextBox2.Text)
                                                ' P and I calculation
                                                If ComboBox4.SelectedItem = "Load Power" Then
                                                    p = Val(TextBox3.Text)
                                                    ' Example: 1000 W at 230 V gives about 4.348 A. A
                                                    ' voltage that reads as 0 makes this Decimal
                                                    ' division throw DivideByZeroException.
                                                    i = p / voltage
                                                ElseIf ComboBox4.SelectedItem = "Current" Then
                                                    i = Val(TextBox3.Text)
                                                    p = i * voltage
                                                End If
                                                ' Converting Wire Length

                                                If format = 1 Then
                                                    ' Meter
                                                    l = l1
                                                ElseIf format = 2 Then
                                                    ' Feet
                                                    l = l1 * 0.3048
                                                End If

                                                ' Feet are converted to meters just above, so 100 ft
                                                ' becomes l = 30.48.
                                                pf = Val(TextBox4.Text)
                                                ' The area below treats r as a diameter: r = 2.588
                                                ' gives (1.294)^2 * 3.14, about 5.2577. Single phase
                                                ' doubles q*l/a: copper, 30.48 m gives 2 * 0.023 *
                                                ' 30.48 / 5.2577, about 0.2667. If r is still 0, a
                                                ' is 0 and the Decimal division for resistance
                                                ' throws.
                                                Const PI As Double = 3.14


                                                'Area of the wire cross section
                                                a = ((r / 2) ^ 2) * PI

                                                'Resistance and Voltage Drop
                                                If phase = 1 Then
                                                    'For single Phase
                                                    resistance = (2 * ((q) * l)) / a
                                                ElseIf phase = 3 Then
                                                    'For Three Phases
                                                    resistance = ((q) * (l)) / a
                                                End If
                                                ' The drop adds q*l/a scaled by pf to a fixed
                                                ' per-length coefficient scaled by sin(acos(pf)),
                                                ' then multiplies by the current; single phase
                                                ' doubles the total. With pf = 1 the sine term is 0,
                                                ' so for the example at 10 A the drop is 0.2667 *
                                                ' 10, about 2.667. The ^ operator and Math return
                                                ' Double, so the expression is computed in Double
                                                ' and then converted to Decimal. A pf outside -1..1
                                                ' makes Acos return NaN, and that conversion then
                                                ' throws.
                                                If phase = 1 Then
                                                    'For single phase
                                                    drop = (2 * ((q * (l / a)) * (pf) + ((8 * 10 ^ -5) * l * (Math.Sin(Math.Acos(pf))))) * (i))

                                                ElseIf phase = 3 Then
                                                    'For three phases
                                                    drop = ((((q * (l / a)) * (pf)) + ((8 * 10 ^ -5) * l * (Math.Sin(Math.Acos(pf))))) * (i))


                                                End If

                                                'voltage - drop = result
                                                voltage2 = voltage - drop
                                                ' A drop larger than the supply gives a negative
                                                ' result; a message is shown instead of the results,
                                                ' and Form2 is left unchanged.
                                                If voltage2 < 0 Then
                                                    MsgBox("Too much voltage drop, the resulting voltage is below Zero!")
                                                Else
                                                    'Show Form With Results if voltage result is higher than zero.
                                                    Form2.Label9.Text = voltage
                                                    ' Writes each value into Form2's labels before
                                                    ' showing it, so a second click overwrites the
                                                    ' values shown by the first.
                                                    Form2.Label10.Text = ComboBox1.Text
                                                    Form2.Label11.Text = l
                                                    Form2.Label12.Text = i
                                                    Form2.Label13.Text = pf
                                                    Form2.Label14.Text = p
                                                    Form2.Label15.Text = drop
                                                    Form2.Label16.Text = voltage2
                                                    ' Computed as phase * resistance * i^2: for the
                                                    ' single-phase example, 1 * 0.2667 * 10 * 10, about
                                                    ' 26.67.
                                                    Form2.Label24.Text = phase * resistance * i * i
                                                    Form2.Show()
                                                End If
                                            Else
                                                ' Each Else reports the first missing input found by
                                                ' the matching If above, and nothing is calculated.
                                                MsgBox("Enter Power Factor!")
                                            End If
                                        Else
                                            MsgBox("Enter Load or current!")
                                        End If
                                    Else
                                        MsgBox("Choose Load or Current!")
                                    End If
                                Else
                                    MsgBox("Enter Wire Length Format!")
                                End If
                            Else
                                MsgBox("Enter Wire length!")
                            End If
                        Else
                            MsgBox("Choose wire size!")
                        End If
                    Else
                        MsgBox("Choose Gauge Standard!")
                    End If
                Else
                    MsgBox("Choose wire material!")
                End If
            Else
                MsgBox("Choose Phase System!")
            End If
        Else
            MsgBox("Enter Voltage!")
        End If
    End Sub

    ''' <summary>
    ''' Only the exact strings "Single Phase" and "3 Phases" set phase; Button1 picks the resistance
    ''' and drop formulas by comparing phase with 1 and 3.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.SelectedItem = "Single Phase" Then
            phase = 1
        End If
        If ComboBox1.SelectedItem = "3 Phases" Then
            phase = 3
        End If
    End Sub

End Class
