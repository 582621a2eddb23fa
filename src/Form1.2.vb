' Turns the composition typed into column 2 of DataGridView1 into totals and mole percentages, and
' can switch the form's captions to English. sumaPorcentajes and calculoporcentajes both put the
' column total in suma and the remainder to 100 in resto. sumaPorcentajes first clears non-numeric
' cells and then calls ConvertirAfraccionMolar, which fills constantes.FraccionMolar.
' ConvertirAconcentracionMolar writes an intermediate quotient to column 3 and a percentage to
' column 4. Both conversions share the per-row divisors in valores, where row i of the grid
' matches row i of valores.
Imports System.Resources
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Function ConvertirAfraccionMolar()
        Dim filas As Integer
        filas = DataGridView1.Rows.Count
        Dim i As Integer
        Dim SumaMoles As Double
        ' Mass percent to mole percent: x_i = 100 · (w_i / M_i) / Σ(w_j / M_j), with M from
        ' valores(i, 7). Rows without a numeric, non-zero entry take no part.
        For i = 0 To filas - 1
            ' Each entry is reset to zero first, so a row that is now empty keeps no value from an
            ' earlier call.
            constantes.FraccionMolar(i) = 0
            If IsNumeric(DataGridView1.Rows(i).Cells(2).Value) Then
                If DataGridView1.Rows(i).Cells(2).Value <> 0 Then
                    constantes.FraccionMolar(i) = DataGridView1.Rows(i).Cells(2).Value / valores(i, 7)
                    SumaMoles = SumaMoles + constantes.FraccionMolar(i)
                End If
            End If
        Next i
        ' If every row is empty or zero, normalisation is skipped and all fractions stay at zero,
        ' which avoids dividing by zero.
        If SumaMoles <> 0 Then
            For i = 0 To filas - 1
                ' For example, 50 with M 16 and 50 with M 32 give 3.125 and 1.5625, which sum to
                ' 4.6875. They become about 66.67 and 33.33.
                constantes.FraccionMolar(i) = (constantes.FraccionMolar(i) / SumaMoles) * 100
            Next i
        End If
    End Function
    Function sumaPorcentajes()
        Dim x As Integer, suma As Double
        Dim fila As Double
        fila = DataGridView1.Rows.Count
        For x = 0 To fila - 1

            Dim colsuma As Double
            ' A non-numeric entry counts as zero and its cell is emptied, so the conversion called
            ' below only sees numeric or empty cells.
            If Not IsNumeric(DataGridView1.Rows(x).Cells(2).Value) Then

                colsuma = 0
                DataGridView1.Rows(x).Cells(2).Value = Nothing

            Else
                colsuma = DataGridView1.Rows(x).Cells(2).Value
            End If
            suma = suma + colsuma
        Next x
        Me.suma.Text = suma
        ' The total is read back from the text box and converted implicitly. For example, entries
        ' of 60 and 30 give suma 90 and resto 10.
        resto.Text = 100 - Me.suma.Text

        'Conversion de porcentaje a fraccion molar
        Call ConvertirAfraccionMolar()
    End Function
    ''' <summary>
    ''' Only the captions change here, so calculations are unaffected.
    ''' </summary>
    Function traduceIngles()
        TabPage1.Text = "Composition"
        TabPage2.Text = "Density/Compressibility"
        TabPage3.Text = "Calorific Value"
        TabPage4.Text = "Wobbe Index"
        Label54.Text = "Components"
        Button6.Text = "NORMALIZE AND CALCULATE"
        GroupBox3.Text = "Density"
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
    End Function

    Public Function ConvertirAconcentracionMolar()
        Dim filas As Integer
        filas = DataGridView1.Rows.Count
        Dim i As Integer
        Dim Col3, Col4 As Double
        ' The selected unit picks the divisor. An index other than 0, 1 or 2 converts nothing, and
        ' only the clean-up loop runs.
        Select Case ComboBox2.SelectedIndex
            Case 0 '% en moles
                'valores de la columna 4 si solo hay % en moles
                For i = 0 To filas - 1
                    If DataGridView1.Rows(i).Cells(2).Value <> Nothing Then
                        ' Mole percentages are taken as the result unchanged, with no
                        ' normalisation.
                        DataGridView1.Rows(i).Cells(4).Value = DataGridView1.Rows(i).Cells(2).Value
                    End If
                Next
            Case 1 '% en masa

                'col3
                For i = 0 To filas - 1
                    ' An empty cell assigns Nothing to the Double, which gives 0, so that row
                    ' takes the branch that clears column 3.
                    Col3 = DataGridView1.Rows(i).Cells(2).Value
                    If (Col3 <> 0) Then
                        DataGridView1.Rows(i).Cells(3).Value = Col3 / valores(i, 7)
                        Col4 = Col4 + DataGridView1.Rows(i).Cells(3).Value
                    Else
                        DataGridView1.Rows(i).Cells(3).Value = Nothing
                    End If
                Next i
                'col4
                For i = 0 To filas - 1
                    If DataGridView1.Rows(i).Cells(2).Value <> Nothing Then
                        ' Col4 now holds the sum of all row quotients, so the percentages in
                        ' column 4 add up to 100.
                        DataGridView1.Rows(i).Cells(4).Value = (DataGridView1.Rows(i).Cells(3).Value / Col4) * 100
                    End If
                Next i

            Case 2 ' % en volumen

                For i = 0 To filas - 1
                    Col3 = DataGridView1.Rows(i).Cells(2).Value
                    If Col3 <> 0 Then
                        ' Volume percentages use divisor column 12 of valores instead of the mass
                        ' divisor in column 7. The steps are otherwise the same as in the mass
                        ' case.
                        DataGridView1.Rows(i).Cells(3).Value = Col3 / valores(i, 12)
                        Col4 = Col4 + DataGridView1.Rows(i).Cells(3).Value
                    Else
                        DataGridView1.Rows(i).Cells(3).Value = Nothing
                    End If
                Next i

                For i = 0 To filas - 1
                    If DataGridView1.Rows(i).Cells(2).Value <> Nothing Then
                        DataGridView1.Rows(i).Cells(4).Value = (DataGridView1.Rows(i).Cells(3).Value / Col4) * 100
                    End If
                Next i
        End Select

        'conversion de datos no numericos en nulos
        For i = 0 To filas - 1
            ' This runs after the conversion, so any row whose input is not numeric ends up with
            ' all three columns cleared.
            If IsNumeric(DataGridView1.Rows(i).Cells(2).Value) = False Then
                DataGridView1.Rows(i).Cells(2).Value = Nothing
                DataGridView1.Rows(i).Cells(3).Value = Nothing
                DataGridView1.Rows(i).Cells(4).Value = Nothing
            End If
        Next

    End Function


    Sub calculoporcentajes()
        Dim suma As Double, rows As Integer
        Dim resul As Integer
        suma = 0
        rows = DataGridView1.Rows.Count


        ' The loop counter is 1-based and each row is reached at index resul - 1.
        For resul = 1 To rows
            ' Empty cells are skipped. Unlike sumaPorcentajes, this routine neither clears cells
            ' nor converts to mole fractions.
            If Not String.IsNullOrEmpty(DataGridView1.Rows(resul - 1).Cells(2).Value) Then
                suma = suma + CDbl(DataGridView1.Rows(resul - 1).Cells(2).Value)
            End If
        Next resul

        Me.suma.Text = suma

        Me.resto.Text = 100 - Me.suma.Text
    End Sub

End Class
