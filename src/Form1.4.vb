' Computes the properties of a gas mixture from a component grid. Users type concentrations into
' column 2 of DataGridView1. Each edit is totalled into suma and passed through sumaPorcentajes
' and ConvertirAconcentracionMolar. Button10 combines each row's column 4 value with per-component
' coefficients in valores to produce compressibility factors, relative and real densities,
' superior and inferior calorific values and Wobbe indexes, all shown in text boxes. Normalizing
' (Button6), clearing (Button1), switching units (ComboBox2) and splitting a C6+ figure (Button2)
' all rewrite column 2 and then rerun the same helpers, while keypress filters limit typed input
' to digits and the culture's decimal separator.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Filters one typed key. Any character other than a digit, comma, minus, period or backspace
    ''' is replaced first. Then the separator that is not the culture's decimal separator becomes
    ''' the decimal separator, so typing "." in a culture that uses "," enters ",".
    ''' </summary>
    Private Sub TextBoxes_keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        If InStr(1, "0123456789,-." & vbBack, e.KeyChar) = 0 Then e.KeyChar = ""

        Dim AvDec As String
        Dim AvMil As String

        AvDec = ","
        AvMil = "."

        ' The culture's value overrides the "," default set above. AvMil keeps its "." default
        ' when the culture uses neither "." nor ",".
        AvDec = System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator

        If AvDec = "." Then AvMil = ","
        If AvDec = "," Then AvMil = "."
        ' InStr over AvMil followed by vbBack returns 1 only for the AvMil character itself, so
        ' backspace (position 2) is left alone.
        If InStr(1, AvMil & vbBack, e.KeyChar) = 1 Then e.KeyChar = AvDec

    End Sub
    Private Sub perc2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub perc3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub perc4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TextBox16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TextBox2_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TextBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TextBox12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TextBox13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TextBox14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TextBox15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub
    Private Sub resto_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles resto.TextChanged

    End Sub
    Private Sub Label55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TextBox68_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Rescales every filled concentration by x = 100 / suma so the column totals 100. With suma
    ''' 80, x is 1.25 and a cell holding 40 becomes 50.0000. Nothing happens while suma.Text is
    ''' empty.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If suma.Text > "" Then
            Dim l As Integer = DataGridView1.Rows.Count
            Dim x As Double = 100 / CDbl(suma.Text)

            Dim i As Integer
            For i = 0 To l - 1
                If DataGridView1.Rows(i).Cells(2).Value <> Nothing Then
                    ' Values are stored as formatted text with group separators and four decimals,
                    ' not as numbers.
                    DataGridView1.Rows(i).Cells(2).Value = Format(DataGridView1.Rows(i).Cells(2).Value * x, "##,##0.0000")

                End If
            Next
            ' The totals are refreshed before Button2_Click runs, so that handler sees the
            ' normalized column.
            sumaPorcentajes()
            Button2_Click(sender, New System.EventArgs)
        End If
    End Sub
    Private Sub volcs1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TextBox1_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Label52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label52.Click

    End Sub
    Private Sub Label53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label53.Click

    End Sub
    Private Sub GroupBox6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Label54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label54.Click

    End Sub
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

    End Sub
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Label126_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label126.Click

    End Sub
    Private Sub Button1_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub


    Private Sub Button8_DockChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Button8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Picture1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        idioma = "INGLES"
    End Sub

    ''' <summary>
    ''' Changes only the Text of tabs, group boxes, labels and Button6 to English. No value is
    ''' recalculated.
    ''' </summary>
    Private Sub Picture1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture1.Click
        TabPage1.Text = "Composition"
        TabPage2.Text = "Density/Compressibility"
        TabPage3.Text = "Calorific"
        TabPage4.Text = "Wobbe Index"
        Label54.Text = "Components"
        Button6.Text = "Normalize"
        Label8.Text = "Relative.D"
        Label9.Text = "Density (Kg/m3)"
        GroupBox1.Text = "Compressibility ( Z )"
        Label19.Text = "Average molecular weight"
        GroupBox2.Text = "Superior Calorific Value"
        GroupBox5.Text = "Inferior Calorific Value"


        Label18.Text = "T.Combustion"
        Label20.Text = "T.Metering"

        Label40.Text = "T.Combustion"
        Label36.Text = "T.Metering"

        GroupBox4.Text = "Superior Wobbe Index"
        Label47.Text = "T.Combustion"
        Label46.Text = "T.Metering"

        Label53.Text = "Balance"
    End Sub

    Private Sub Label127_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label129_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label128_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub Button1_Click_4(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PoderCalSup_15_0_d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PoderCalSup_15_0_d.Click

    End Sub

    Private Sub PoderCalSup_15_15_b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PoderCalSup_15_15_b.Click

    End Sub

    Private Sub GroupBox5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox5.Enter

    End Sub

    ''' <summary>
    ''' Recomputes the column 2 total after every cell edit and writes it to suma, then calls
    ''' sumaPorcentajes before ConvertirAconcentracionMolar. Non-numeric or empty cells count as 0,
    ''' so cells of 85, "abc" and 10 give 95.
    ''' </summary>
    Private Sub DataGridView1_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        If Label126.Visible = True Then
            ' While Label126 is visible, an edit to the current row whose column 0 is 0 shows a
            ' message and resets that row's concentration to 90. This happens before the loop, so
            ' the total includes 90.
            If DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(0).Value = 0 Then
                MsgBox("This is a demo version. The Methano concentration cannot be changed. To purchase the application visit www.gascalc-store.example")
                DataGridView1.Rows(DataGridView1.CurrentRow.Index).Cells(2).Value = 90
            End If
        End If

        Dim l As Integer = DataGridView1.Rows.Count
        Dim LaSuma As Double


        Dim Cantidad As Double
        Dim i As Integer
        For i = 0 To l - 1
            If Not IsNumeric(DataGridView1.Rows(i).Cells(2).Value) Then
                Cantidad = 0
            Else
                Cantidad = DataGridView1.Rows(i).Cells(2).Value
            End If
            LaSuma += Cantidad
        Next
        ' Button6 and ComboBox2 read suma.Text later as the current total.
        suma.Text = LaSuma
        sumaPorcentajes()
        ConvertirAconcentracionMolar()
    End Sub

    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged

    End Sub

    ''' <summary>
    ''' Runs each time a cell editor appears. Removing the handler before adding it keeps a reused
    ''' editor TextBox from holding validar_Keypress twice, which would run the filter twice per
    ''' key.
    ''' </summary>
    Private Sub DataGridView1_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        Dim validar As TextBox = CType(e.Control, TextBox)
        RemoveHandler validar.KeyPress, AddressOf validar_Keypress
        AddHandler validar.KeyPress, AddressOf validar_Keypress
    End Sub

    ''' <summary>
    ''' Filters keys only in columns 1 and 2. Digits and backspace always pass. The non-culture
    ''' separator is rewritten to the culture's separator, and a separator is accepted only while
    ''' the box has none.
    ''' </summary>
    Private Sub validar_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        Dim columnaactual As Integer = DataGridView1.CurrentCell.ColumnIndex
        If columnaactual = 1 Or columnaactual = 2 Then

            Dim caracter As Char = e.KeyChar
            Dim cajatexto As TextBox = CType(sender, TextBox)

            Dim separadordecimal As Char = System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
            Dim sep As Char

            If separadordecimal = "." Then
                sep = ","c
            End If
            If separadordecimal = "," Then
                sep = "."c
            End If

            ' caracter was captured before this rewrite, so the test below still sees the key as
            ' typed.
            If e.KeyChar = sep Then
                e.KeyChar = separadordecimal
            End If

            ' And binds tighter than Or, so the "no separator yet" test applies only to the
            ' separator group. Digits and backspace always pass. In a "," culture, with "3,5"
            ' already typed, a second "," or "." is rejected. Char.IsNumber also accepts non-ASCII
            ' numeric characters.
            If Char.IsNumber(caracter) Or caracter = ChrW(Keys.Back) Or (caracter = sep Or caracter = separadordecimal) And Not cajatexto.Text.Contains(separadordecimal) Then

                e.Handled = False
            Else
                e.Handled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Empties columns 2 to 4 of every row, then runs Button10's calculation, sumaPorcentajes and
    ''' Button2_Click in that order, so displayed results match the cleared grid.
    ''' </summary>
    Private Sub Button1_Click_5(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim l As Integer = DataGridView1.Rows.Count
        Dim i As Integer
        For i = 0 To l - 1
            ' Not applies to the whole comparison. A row is cleared when Label126 is hidden or
            ' when the row's column 0 is not 0, so the column 0 = 0 row is kept while the label
            ' shows.
            If Not Label126.Visible = True Or DataGridView1.Rows(i).Cells(0).Value <> 0 Then
                DataGridView1.Rows(i).Cells(2).Value = Nothing
                DataGridView1.Rows(i).Cells(3).Value = Nothing
                DataGridView1.Rows(i).Cells(4).Value = Nothing
            End If
        Next
        If Label126.Visible = True Then
            ' This picks the first grid row by position, not by its column 0 value.
            DataGridView1.Rows(0).Cells(2).Value = 90
        End If
        Button10.PerformClick()
        sumaPorcentajes()
        Button2_Click(sender, New System.EventArgs)
    End Sub

    Private Sub ComboBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.Click

    End Sub

    Private Sub ComboBox2_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.DropDown

    End Sub

    ''' <summary>
    ''' Rebuilds column 2 from column 4 for the chosen basis. Index 0 copies column 4 back. Index 1
    ''' weights by valores column 7 (marked Pm), and index 2 weights by column 12 (marked
    ''' VNormales). The products are stored in column 3 and rescaled to percentages of their sum.
    ''' For example, 50/50 with weights 16 and 30 gives 800 and 1500, which become 34.78% and
    ''' 65.22%.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        Dim l As Integer = DataGridView1.Rows.Count
        Dim sumam As Double
        Dim sumav As Double

        ' These are text comparisons, so any total whose text is not exactly "100", including
        ' "100.0", triggers the notice.
        If suma.Text > "0" And suma.Text <> "" And suma.Text <> "100" Then
            MsgBox("Para poder convertir a otras unidades, los valores de concentración se normalizarán (se ajustarán para que sumen exactamente 100%)")

        End If
        Select Case ComboBox2.SelectedIndex
            Case 0
                Dim i As Integer
                For i = 0 To l - 1
                    If DataGridView1.Rows(i).Cells(2).Value <> Nothing Then
                        DataGridView1.Rows(i).Cells(2).Value = DataGridView1.Rows(i).Cells(4).Value
                    End If
                Next
            Case 1
                'Sumamos las masas

                Dim i As Integer
                For i = 0 To l - 1
                    Dim molar As Double = DataGridView1.Rows(i).Cells(4).Value
                    If DataGridView1.Rows(i).Cells(2).Value <> Nothing Then
                        ' valores is indexed by grid row position here, so row order must match
                        ' valores' row order.
                        DataGridView1.Rows(i).Cells(3).Value = molar * valores(i, 7) 'Pm
                        sumam += DataGridView1.Rows(i).Cells(3).Value
                    End If
                Next
                'Recalculamos los valores en %

                For i = 0 To l - 1
                    If DataGridView1.Rows(i).Cells(2).Value <> Nothing Then
                        DataGridView1.Rows(i).Cells(2).Value = (DataGridView1.Rows(i).Cells(3).Value / sumam) * 100
                    End If
                Next

            Case 2
                'Sumamos los volumes
                Dim i As Integer
                For i = 0 To l - 1
                    Dim molar As Double = DataGridView1.Rows(i).Cells(4).Value
                    ' For a Double, Nothing is 0, so rows with a zero column 4 value are skipped.
                    ' Case 1 tests column 2 instead.
                    If molar <> Nothing Then
                        DataGridView1.Rows(i).Cells(3).Value = molar * valores(i, 12) 'VNormales
                        sumav += DataGridView1.Rows(i).Cells(3).Value
                    End If
                Next
                'Recalculamos los valores en %
                For i = 0 To l - 1
                    If DataGridView1.Rows(i).Cells(2).Value <> Nothing Then
                        DataGridView1.Rows(i).Cells(2).Value = (DataGridView1.Rows(i).Cells(3).Value / sumav) * 100
                    End If
                Next

        End Select
        ' The helpers run for every index, including 0, so totals and column 4 follow the
        ' rewritten column 2.
        sumaPorcentajes()

        ConvertirAconcentracionMolar()
    End Sub

    ''' <summary>
    ''' Produces every displayed property from the current grid. It collects concentrations and
    ''' column 4 values, accumulates percent-weighted coefficients from valores per component, then
    ''' derives Z, densities, calorific values and Wobbe indexes. Each result is rounded before it
    ''' is written to its text box.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim V_componentes(100) As Double
        Dim molarMixture As Double = 0.0F
        Dim sumPCS_0_0 As Double = 0.0F
        Dim SumaMoles_0 As Double = 0.0F
        Dim sumPCS_15_15 As Double = 0.0F
        Dim sumPCS_15_0 As Double = 0.0F
        Dim sumPCI_0_0 As Double = 0.0F
        Dim sumPCI_15_15 As Double = 0.0F
        Dim sumPCI_15_0 As Double = 0.0F
        Dim PCS_0_0 As Double = 0.0F
        Dim PCS_15_15 As Double = 0.0F
        Dim PCS_15_0 As Double = 0.0F
        Dim PCI_0_0 As Double = 0.0F
        Dim PCI_15_15 As Double = 0.0F
        Dim PCI_15_0 As Double = 0.0F
        Dim Z_0 As Double = 0.0F
        Dim Z_15 As Double = 0.0F
        Dim SumaMoles_15 As Double = 0.0F
        Dim Z_20 As Double = 0.0F
        Dim PMmed As Double = 0.0F
        Dim densrel As Double = 0.0F
        Dim densrel15 As Double = 0.0F
        Dim densrel20 As Double = 0.0F
        Dim VolMolar_0 As Double = 0.0F
        Dim VolMolar_15 As Double = 0.0F
        Dim VolMolar_20 As Double = 0.0F

        ' l is one less than the row count, and the loops below run to l - 1.
        Dim l As Integer = DataGridView1.Rows.Count - 1
        Dim i As Integer
        For i = 0 To l - 1
            If IsNumeric(DataGridView1.Rows(i).Cells(2).Value) Then
                ' The row's column 0 value is the index into V_componentes, so it must be a whole
                ' number from 0 to 100. A non-numeric concentration is stored as 0.
                V_componentes(DataGridView1.Rows(i).Cells(0).Value) = DataGridView1.Rows(i).Cells(2).Value
            Else
                V_componentes(DataGridView1.Rows(i).Cells(0).Value) = 0.0F
            End If
        Next

        Dim numero As Integer
        For numero = 0 To l - 1
            If Not V_componentes(numero) = 0 Then
                ' These divide each nonzero concentration by valores columns 11 and 12
                ' respectively.
                SumaMoles_0 += (V_componentes(numero) / valores(numero, 11))
            End If
            If Not V_componentes(numero) = 0 Then
                SumaMoles_15 += (V_componentes(numero) / valores(numero, 12))
            End If
        Next

        For i = 0 To l - 1
            If DataGridView1.Rows(i).Cells(2).Value <> Nothing Then
                ' molar is shared state outside this method. Rows whose column 2 is empty keep
                ' whatever molar held from earlier runs.
                molar(i) = DataGridView1.Rows(i).Cells(4).Value
            End If
        Next

        Dim j As Integer
        For j = 0 To l - 1
            If Not molar(j) = 0 Then
                ' A component counts only when its molar value is nonzero, its concentration is
                ' positive and the molar value is at most 100. A value of 120 with a nonzero
                ' concentration shows the message once for that row and adds nothing.
                If V_componentes(j) > 0 And molar(j) <= 100 Then
                    molarMixture += molar(j)
                    ' Each calorific sum is a percent-weighted mean: molar 90 with a coefficient
                    ' of 40 adds 36. The columns are 2, 1 and 3 for the superior values at 0_0,
                    ' 15_15 and 15_0, and 9, 8 and 10 for the inferior ones. Z sums (columns 4 to
                    ' 6) stay in percent units.
                    sumPCS_0_0 += (((molar(j)) * valores(j, 2)) / 100.0F)
                    sumPCS_15_15 += (((molar(j)) * valores(j, 1)) / 100.0F)
                    sumPCS_15_0 += (((molar(j)) * valores(j, 3)) / 100.0F)
                    sumPCI_0_0 += (((molar(j)) * valores(j, 9)) / 100.0F)
                    sumPCI_15_15 += (((molar(j)) * valores(j, 8)) / 100.0F)
                    sumPCI_15_0 += (((molar(j)) * valores(j, 10)) / 100.0F)
                    Z_0 += (((molar(j)) * valores(j, 4)))
                    Z_15 += (((molar(j)) * valores(j, 5)))
                    Z_20 += (((molar(j) * valores(j, 6))))
                    ' Mean of valores column 7: 50% at 16 plus 50% at 30 gives 23.
                    PMmed += (((molar(j)) * valores(j, 7) / 100.0F))

                ElseIf Not V_componentes(j) = 0 Then
                    MsgBox("Concentration of each component must be between 0% and 100%")
                End If
            End If
        Next

        ' Each of these three sums becomes a compressibility factor Z = 1 - (Σ x·b / 100)², with x
        ' in percent. A sum of 5 gives 1 - 0.05² = 0.9975. From here on Z_0, Z_15 and Z_20 hold Z
        ' at the temperatures shown in z0, z15 and z20.
        Z_0 = (1 - ((Z_0 / 100.0F) ^ 2))
        Z_15 = (1 - ((Z_15 / 100.0F) ^ 2))
        Z_20 = (1 - ((Z_20 / 100.0F) ^ 2))

        ' Rounded to four decimals. The Double is turned into text using the current culture.
        z0.Text = Math.Round(Z_0, 4)
        z15.Text = Math.Round(Z_15, 4)
        z20.Text = Math.Round(Z_20, 4)

        ' Relative density is PMmed times a per-temperature factor, divided by 28.9626 times that
        ' temperature's Z. PMmed 23 with Z 0.9975 gives 22.98643 / 28.89019, about 0.7956.
        densrel = ((PMmed * 0.99941) / (28.9626 * (Z_0)))
        densrel15 = (((PMmed * 0.99958)) / (28.9626 * (Z_15)))
        densrel20 = (((PMmed * 0.99963)) / (28.9626 * (Z_20)))
        densidadrelativa_0.Text = Math.Round(densrel, 4)
        densidadrelativa_15.Text = Math.Round(densrel15, 4)
        densidadrelativa_20.Text = Math.Round(densrel20, 4)

        ' Ideal-gas molar volume scaled by Z: 1000·Z·R·T/p with R = 8.31451, T = 273.15, 288.15 or
        ' 293.15 K and p = 101325 Pa. With Z = 1 at 273.15 K this is about 22.414, so PMmed 23
        ' gives a real density near 1.026.
        VolMolar_0 = (((1000 * (Z_0)) * 8.31451 * 273.15) / 101325)
        VolMolar_15 = (((1000 * (Z_15)) * 8.31451 * 288.15) / 101325)
        VolMolar_20 = (((1000 * (Z_20)) * 8.31451 * 293.15) / 101325)
        densidadreal_0.Text = Math.Round((PMmed / VolMolar_0), 4)
        densidadreal_15.Text = Math.Round((PMmed / VolMolar_15), 4)
        densidadreal_20.Text = Math.Round((PMmed / VolMolar_20), 4)

        ' Dividing by Z corrects the ideal sums. The 15_0 values use Z_0 and the 15_15 values use
        ' Z_15.
        PCS_0_0 = sumPCS_0_0 / Z_0
        PCS_15_15 = sumPCS_15_15 / Z_15
        PCS_15_0 = sumPCS_15_0 / Z_0
        PCI_0_0 = sumPCI_0_0 / Z_0
        PCI_15_15 = sumPCI_15_15 / Z_15
        PCI_15_0 = sumPCI_15_0 / Z_0

        ' Each calorific value appears four ways. a is as computed, b is a times
        ' 0.23884589662749595, c is a divided by 3.6, and d is the already rounded b times 1000. A
        ' value of 40 gives 9.554, 11.111 and 9554.
        PoderCalSup_0_0_a.Text = Math.Round(PCS_0_0, 3)
        PoderCalSup_0_0_b.Text = Math.Round(PCS_0_0 * 0.23884589662749595, 3)
        PoderCalSup_0_0_c.Text = Math.Round(PCS_0_0 * 0.2777777777777778, 3)
        PoderCalSup_0_0_d.Text = Math.Round(PCS_0_0 * 0.23884589662749595, 3) * 1000

        PoderCalSup_15_15_a.Text = Math.Round(PCS_15_15, 3)
        PoderCalSup_15_15_b.Text = Math.Round(PCS_15_15 * 0.23884589662749595, 3)
        PoderCalSup_15_15_c.Text = Math.Round(PCS_15_15 * 0.2777777777777778, 3)
        PoderCalSup_15_15_d.Text = Math.Round(PCS_15_15 * 0.23884589662749595, 3) * 1000

        PoderCalSup_15_0_a.Text = Math.Round(PCS_15_0, 3)
        PoderCalSup_15_0_b.Text = Math.Round(PCS_15_0 * 0.23884589662749595, 3)
        PoderCalSup_15_0_c.Text = Math.Round(PCS_15_0 * 0.2777777777777778, 3)
        PoderCalSup_15_0_d.Text = Math.Round(PCS_15_0 * 0.23884589662749595, 3) * 1000


        PoderCalInf_0_0_a.Text = Math.Round(PCI_0_0, 3)
        PoderCalInf_0_0_b.Text = Math.Round(PCI_0_0 * 0.23884589662749595, 3)
        PoderCalInf_0_0_c.Text = Math.Round(PCI_0_0 * 0.2777777777777778, 3)
        PoderCalInf_0_0_d.Text = Math.Round(PCI_0_0 * 0.23884589662749595, 3) * 1000

        PoderCalInf_15_15_a.Text = Math.Round(PCI_15_15, 3)
        PoderCalInf_15_15_b.Text = Math.Round(PCI_15_15 * 0.23884589662749595, 3)
        PoderCalInf_15_15_c.Text = Math.Round(PCI_15_15 * 0.2777777777777778, 3)
        PoderCalInf_15_15_d.Text = Math.Round(PCI_15_15 * 0.23884589662749595, 3) * 1000

        PoderCalInf_15_0_a.Text = Math.Round(PCI_15_0, 3)
        PoderCalInf_15_0_b.Text = Math.Round(PCI_15_0 * 0.23884589662749595, 3)
        PoderCalInf_15_0_c.Text = Math.Round(PCI_15_0 * 0.2777777777777778, 3)
        PoderCalInf_15_0_d.Text = Math.Round(PCI_15_0 * 0.23884589662749595, 3) * 1000

        ' Wobbe index is calorific value over the square root of relative density: 40 / √0.64 =
        ' 50.
        wobbesup_0_0_a.Text = Math.Round(PCS_0_0 / (densrel ^ 0.5), 3)
        wobbesup_0_0_b.Text = Math.Round((PCS_0_0 * 0.23884589662749595) / (densrel ^ 0.5), 3)
        wobbesup_0_0_c.Text = Math.Round((PCS_0_0 * 0.2777777777777778) / (densrel ^ 0.5), 3)

        ' ^ binds tighter than /, so this still divides by the square root of densrel15.
        wobbesup_15_15_a.Text = Math.Round(PCS_15_15 / (densrel15) ^ 0.5, 3)
        wobbesup_15_15_b.Text = Math.Round((PCS_15_15 * 0.23884589662749595) / (densrel15) ^ 0.5, 3)
        wobbesup_15_15_c.Text = Math.Round((PCS_15_15 * 0.2777777777777778) / (densrel15) ^ 0.5, 3)


        ' The 15_0 Wobbe values use the 0 °C relative density densrel.
        wobbesup_15_0_a.Text = Math.Round(PCS_15_0 / (densrel) ^ 0.5, 3)
        wobbesup_15_0_b.Text = Math.Round((PCS_15_0 * 0.23884589662749595) / (densrel) ^ 0.5, 3)
        wobbesup_15_0_c.Text = Math.Round((PCS_15_0 * 0.2777777777777778) / (densrel) ^ 0.5, 3)

        PMmedio.Text = Math.Round(PMmed, 3)

    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim l As Integer = DataGridView1.Rows.Count
        Dim c6numero As Double
        Dim entrada As String = InputBox("Introduzca el valor de C6+")
        If Not IsNumeric(entrada) Then entrada = "0"
        c6numero = CDbl(entrada)
        If c6numero > 0 Then
            Dim j As Integer
            For j = 0 To l - 1

                If DataGridView1.Rows(j).Cells(0).Value = 8 Then

                    DataGridView1.Rows(j).Cells(2).Value = c6numero * 0.47466
                End If
                If DataGridView1.Rows(j).Cells(0).Value = 13 Then
                    DataGridView1.Rows(j).Cells(2).Value = c6numero * 0.3534
                End If
                If DataGridView1.Rows(j).Cells(0).Value = 14 Then
                    DataGridView1.Rows(j).Cells(2).Value = c6numero * 0.17194

                End If

            Next
        End If

        sumaPorcentajes()


    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Asks for a C6+ total and splits it over the rows whose column 0 is 8, 13 and 14, in shares
    ''' 0.47466, 0.3534 and 0.17194. These shares add up to 1, so an input of 2 gives 0.94932,
    ''' 0.7068 and 0.34388.
    ''' </summary>
    Private Sub Button2_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim l As Integer = DataGridView1.Rows.Count
        Dim c6numero As Double
        Dim entrada As String = InputBox("Introduzca el valor de C6+")
        ' A cancelled or non-numeric entry becomes 0, and zero or negative totals leave the grid
        ' unchanged.
        If Not IsNumeric(entrada) Then entrada = "0"
        c6numero = CDbl(entrada)
        If c6numero > 0 Then
            Dim j As Integer
            For j = 0 To l - 1

                If DataGridView1.Rows(j).Cells(0).Value = 8 Then

                    DataGridView1.Rows(j).Cells(2).Value = c6numero * 0.47466
                End If
                If DataGridView1.Rows(j).Cells(0).Value = 13 Then
                    DataGridView1.Rows(j).Cells(2).Value = c6numero * 0.3534
                End If
                If DataGridView1.Rows(j).Cells(0).Value = 14 Then
                    DataGridView1.Rows(j).Cells(2).Value = c6numero * 0.17194

                End If

            Next
        End If

        ' Both helpers run even when no row was changed, so the totals still refresh.
        sumaPorcentajes()
        ConvertirAconcentracionMolar()


    End Sub
End Class
