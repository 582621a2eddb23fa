' Loads a fixed table of 27 gas components into shared arrays and the grid when the form opens,
' then on a calculation click turns the percentages typed in grid column 2 into mole percentages
' and derives mixture properties from them. Form1_Load fills nombres and valores and sizes molar,
' and Button2_Click reads those arrays along with ComboBox2's mode. Button2_Click writes
' compressibility, relative density, density, gross and net calorific values and Wobbe indices to
' output controls as rounded text. Load must run first, because the calculation indexes valores by
' the component number that Load writes into grid column 0. The mass-percent mode calls
' ConvertirAfraccionMolar and reads constantes.FraccionMolar.
Partial Public Class Form1
    Inherits Form

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ReDim without Preserve recreates the arrays, so every load starts from zeros; nombres
        ' gets indexes 0 to 26, one per component.
        ReDim nombres(26)
        ' Rows 0 to 26 follow the component number, and only columns 1 to 12 are filled below;
        ' column 0 stays 0 and nothing here reads it.
        ReDim valores(26, 12)
        ' molar gets 101 slots, while Button2_Click writes at most the indexes its grid loop
        ' reaches, using the same component number.
        ReDim molar(100)
        If Label126.Visible = True Then
        End If

        'Aqui se guardan los nombres de los compuestos (en la matriz nombres) y las propiedades químicas de estos (en la matriz valores)
        'Ambos van a usarse en la ventana MAIN.

        'METANO
        nombres(0) = "Methane (CH4)"
        ' Every block below fills one row with this same column layout; Button2_Click picks
        ' columns by number, so moving a value to another column changes which output it feeds.
        valores(0, 1) = 37.706 'GCVbase = GCV base
        valores(0, 2) = 39.84  'GCVreal = GCV real
        valores(0, 3) = 39.777 'GCVIdeal = GCV ideal
        ' Columns 4 to 6 feed the Z sums at 0 °C, 15 °C and 20 °C. With 100 % methane, 100 × 0.049
        ' = 4.9, divided by 100 and squared gives 0.002401, so Z_0 = 0.997599, shown as 0.9976,
        ' the same as column 11 here.
        valores(0, 4) = 0.049  'Bhcomponent = Bh
        valores(0, 5) = 0.0447 'Bc = Bc
        valores(0, 6) = 0.0436 'Ba = Ba
        ' Column 7 is copied to grid column 5 at load and is the weight in the mean molar mass
        ' PMmed.
        valores(0, 7) = 16.043 'Molar mass
        valores(0, 8) = 33.948 'NCVbase = NCV base
        valores(0, 9) = 35.818 'NCVreal = NCV real
        valores(0, 10) = 35.812 'NCVIdeal = NCV ideal
        ' Column 12 divides volume percent in the ComboBox2 index 2 path, while column 11 only
        ' enters SumaMoles_0; the Z values shown are computed from columns 4 to 6 instead.
        valores(0, 11) = 0.9976 'Zo (0°C y 101.325kPa) = Zo (32°F y 14.696psia)
        valores(0, 12) = 0.998 'Zb (15°C y 101.325kPa) = Zb (60°F y 14.696psia)

        'ETANO
        nombres(1) = "Ethane (C2H6)"
        valores(1, 1) = 66.07
        valores(1, 2) = 69.79
        valores(1, 3) = 69.69
        valores(1, 4) = 0.1
        valores(1, 5) = 0.0922
        valores(1, 6) = 0.0894
        valores(1, 7) = 30.07
        valores(1, 8) = 60.43
        valores(1, 9) = 63.76
        valores(1, 10) = 63.75
        valores(1, 11) = 0.99
        valores(1, 12) = 0.9915

        'PROPANO
        nombres(2) = "Propane  (C3H8)"
        valores(2, 1) = 93.94
        valores(2, 2) = 99.22
        valores(2, 3) = 99.09
        valores(2, 4) = 0.1453
        valores(2, 5) = 0.1338
        valores(2, 6) = 0.1288
        valores(2, 7) = 44.097
        valores(2, 8) = 86.42
        valores(2, 9) = 91.18
        valores(2, 10) = 91.16
        valores(2, 11) = 0.9789
        valores(2, 12) = 0.9821

        'BUTANO TIPO N-BUTANO
        nombres(3) = "n-Butane (nC4H10)"
        valores(3, 1) = 121.79
        valores(3, 2) = 128.66
        valores(3, 3) = 128.48
        valores(3, 4) = 0.2069
        valores(3, 5) = 0.1871
        valores(3, 6) = 0.1783
        valores(3, 7) = 58.123
        valores(3, 8) = 112.4
        valores(3, 9) = 118.61
        valores(3, 10) = 118.57
        valores(3, 11) = 0.9572
        valores(3, 12) = 0.965

        'BUTANO TIP ISO-BUTANO
        nombres(4) = "i-Butane (2-Methylpropane)(iC4H10) "
        valores(4, 1) = 121.4
        valores(4, 2) = 128.23
        valores(4, 3) = 128.07
        valores(4, 4) = 0.2049
        valores(4, 5) = 0.1789
        valores(4, 6) = 0.1703
        valores(4, 7) = 58.123
        valores(4, 8) = 112.01
        valores(4, 9) = 118.18
        valores(4, 10) = 118.16
        valores(4, 11) = 0.958
        valores(4, 12) = 0.968

        'PENTANO
        nombres(5) = "n-Pentane (nC5H12)"
        valores(5, 1) = 149.66
        valores(5, 2) = 158.07
        valores(5, 3) = 157.87
        valores(5, 4) = 0.2864
        valores(5, 5) = 0.251
        valores(5, 6) = 0.2345
        valores(5, 7) = 72.15
        valores(5, 8) = 138.38
        valores(5, 9) = 146
        valores(5, 10) = 145.98
        valores(5, 11) = 0.918
        valores(5, 12) = 0.937

        'ISO-PENTANO (2-METILBUTANO)
        nombres(6) = "i-Pentane (2-Methylbutane)(iC5H12)"
        valores(6, 1) = 149.36
        valores(6, 2) = 157.76
        valores(6, 3) = 157.57
        valores(6, 4) = 0.251
        valores(6, 5) = 0.228
        valores(6, 6) = 0.2168
        valores(6, 7) = 72.15
        valores(6, 8) = 138.09
        valores(6, 9) = 145.69
        valores(6, 10) = 145.67
        valores(6, 11) = 0.937
        valores(6, 12) = 0.948

        'ISO-PENTANO NEO 2,2-Dimethylpropane
        nombres(7) = "Neopentane(2,2-Dimethylpropane)(neo-C5H12)"
        valores(7, 1) = 148.76
        valores(7, 2) = 157.12
        valores(7, 3) = 156.93
        valores(7, 4) = 0.2387
        valores(7, 5) = 0.2121
        valores(7, 6) = 0.2025
        valores(7, 7) = 72.15
        valores(7, 8) = 137.49
        valores(7, 9) = 145.06
        valores(7, 10) = 145.04
        valores(7, 11) = 0.943
        valores(7, 12) = 0.955

        'HEXANO NORMAL
        nombres(8) = "n-Hexane"
        valores(8, 1) = 177.55
        valores(8, 2) = 187.53
        valores(8, 3) = 187.3
        valores(8, 4) = 0.3286
        valores(8, 5) = 0.295
        valores(8, 6) = 0.2846
        valores(8, 7) = 86.177
        valores(8, 8) = 164.4
        valores(8, 9) = 173.45
        valores(8, 10) = 173.43
        valores(8, 11) = 0.892
        valores(8, 12) = 0.913

        'HEXANO(2-metilpentano)
        nombres(9) = "2-Methylpentane"
        valores(9, 1) = 177.23
        valores(9, 2) = 187.19
        valores(9, 3) = 186.96
        valores(9, 4) = 0.3194
        valores(9, 5) = 0.2933
        valores(9, 6) = 0.272
        valores(9, 7) = 86.177
        valores(9, 8) = 164.08
        valores(9, 9) = 173.11
        valores(9, 10) = 173.09
        valores(9, 11) = 0.898
        valores(9, 12) = 0.914

        'HEXANO(3-metilpentano)
        nombres(10) = "3-Methylpentane"
        valores(10, 1) = 177.34
        valores(10, 2) = 187.3
        valores(10, 3) = 187.08
        valores(10, 4) = 0.3194
        valores(10, 5) = 0.2881
        valores(10, 6) = 0.2683
        valores(10, 7) = 86.177
        valores(10, 8) = 164.19
        valores(10, 9) = 173.23
        valores(10, 10) = 173.2
        valores(10, 11) = 0.898
        valores(10, 12) = 0.917

        'HEXANO(2,2-dimetilbutano)
        nombres(11) = "2,2-Dimethylbutane"
        valores(11, 1) = 176.82
        valores(11, 2) = 186.75
        valores(11, 3) = 186.53
        valores(11, 4) = 0.2898
        valores(11, 5) = 0.2627
        valores(11, 6) = 0.255
        valores(11, 7) = 86.177
        valores(11, 8) = 163.66
        valores(11, 9) = 172.67
        valores(11, 10) = 172.65
        valores(11, 11) = 0.916
        valores(11, 12) = 0.931

        'HEXANO(2,3-dimetilbutano)
        nombres(12) = "2,3-Dimethylbutane"
        valores(12, 1) = 177.15
        valores(12, 2) = 187.1
        valores(12, 3) = 186.87
        valores(12, 4) = 0.3
        valores(12, 5) = 0.2739
        valores(12, 6) = 0.2569
        valores(12, 7) = 86.177
        valores(12, 8) = 163.99
        valores(12, 9) = 173.02
        valores(12, 10) = 173.0
        valores(12, 11) = 0.91
        valores(12, 12) = 0.925

        'HEPTANO(C7H16)
        nombres(13) = "n-Heptane"
        valores(13, 1) = 205.42
        valores(13, 2) = 216.96
        valores(13, 3) = 216.7
        valores(13, 4) = 0.4123
        valores(13, 5) = 0.3661
        valores(13, 6) = 0.3521
        valores(13, 7) = 100.204
        valores(13, 8) = 190.39
        valores(13, 9) = 200.87
        valores(13, 10) = 200.84
        valores(13, 11) = 0.83
        valores(13, 12) = 0.866

        'OCTANO(C8H18)
        nombres(14) = "n-Octane"
        valores(14, 1) = 233.28
        valores(14, 2) = 246.38
        valores(14, 3) = 246.1
        valores(14, 4) = 0.5073
        valores(14, 5) = 0.445
        valores(14, 6) = 0.4278
        valores(14, 7) = 114.231
        valores(14, 8) = 216.37
        valores(14, 9) = 228.28
        valores(14, 10) = 228.25
        valores(14, 11) = 0.74
        valores(14, 12) = 0.802

        'NONANO(C9H20)
        nombres(15) = "n-Nonane"
        valores(15, 1) = 261.19
        valores(15, 2) = 275.85
        valores(15, 3) = 275.53
        valores(15, 4) = 0.6221
        valores(15, 5) = 0.5385
        valores(15, 6) = 0.5148
        valores(15, 7) = 128.258
        valores(15, 8) = 242.4
        valores(15, 9) = 255.74
        valores(15, 10) = 255.71
        valores(15, 11) = 0.613
        valores(15, 12) = 0.71

        'carbon dioxide(CO2)
        nombres(16) = "Carbon Dioxide (CO2)"
        ' With zero in every heating-value column, carbon dioxide adds nothing to the calorific
        ' sums. It still counts toward PMmed and the B sums, so its share lowers the mixture's
        ' heating value.
        valores(16, 1) = 0
        valores(16, 2) = 0
        valores(16, 3) = 0
        valores(16, 4) = 0.0819
        valores(16, 5) = 0.0748
        valores(16, 6) = 0.0723
        valores(16, 7) = 44.01
        valores(16, 8) = 0.0
        valores(16, 9) = 0
        valores(16, 10) = 0
        valores(16, 11) = 0.9933
        valores(16, 12) = 0.9944

        'nitrogen (N2)
        nombres(17) = "Nitrogen (N2)"
        valores(17, 1) = 0
        valores(17, 2) = 0
        valores(17, 3) = 0
        valores(17, 4) = 0.0224
        valores(17, 5) = 0.0173
        valores(17, 6) = 0.0173
        valores(17, 7) = 28.0135
        valores(17, 8) = 0.0
        valores(17, 9) = 0
        valores(17, 10) = 0
        valores(17, 11) = 0.9995
        valores(17, 12) = 0.9997

        'water
        nombres(18) = "Water"
        ' Water has gross values in columns 1 to 3 but zeros in the net columns 8 to 10, so its
        ' share raises only the gross results.
        valores(18, 1) = 1.88
        valores(18, 2) = 2.01
        valores(18, 3) = 1.98
        valores(18, 4) = 0.2646
        valores(18, 5) = 0.2345
        valores(18, 6) = 0.2191
        valores(18, 7) = 18.0153
        valores(18, 8) = 0
        valores(18, 9) = 0
        valores(18, 10) = 0
        valores(18, 11) = 0.93
        valores(18, 12) = 0.945

        'ethylene
        nombres(19) = "Ethylene"
        valores(19, 1) = 59.72
        valores(19, 2) = 63.06
        valores(19, 3) = 63.0
        valores(19, 4) = 0.0866
        valores(19, 5) = 0.08
        valores(19, 6) = 0.0775
        valores(19, 7) = 28.054
        valores(19, 8) = 55.96
        valores(19, 9) = 59.04
        valores(19, 10) = 59.04
        valores(19, 11) = 0.9925
        valores(19, 12) = 0.9936

        'propylene
        nombres(20) = "Propylene"
        valores(20, 1) = 87.1
        valores(20, 2) = 91.98
        valores(20, 3) = 91.88
        valores(20, 4) = 0.1378
        valores(20, 5) = 0.1265
        valores(20, 6) = 0.1225
        valores(20, 7) = 42.081
        valores(20, 8) = 81.46
        valores(20, 9) = 85.94
        valores(20, 10) = 85.93
        valores(20, 11) = 0.981
        valores(20, 12) = 0.984

        'Carbon monoxide
        nombres(21) = "Carbon monoxide"
        valores(21, 1) = 11.96
        valores(21, 2) = 12.62
        valores(21, 3) = 12.62
        valores(21, 4) = 0.0265
        valores(21, 5) = 0.0224
        valores(21, 6) = 0.02
        valores(21, 7) = 28.01
        valores(21, 8) = 11.96
        valores(21, 9) = 12.62
        valores(21, 10) = 12.62
        valores(21, 11) = 0.9993
        valores(21, 12) = 0.9995

        'oxygen
        nombres(22) = "Oxygen"
        valores(22, 1) = 0
        valores(22, 2) = 0
        valores(22, 3) = 0
        valores(22, 4) = 0.0316
        valores(22, 5) = 0.0283
        valores(22, 6) = 0.0265
        valores(22, 7) = 31.9988
        valores(22, 8) = 0
        valores(22, 9) = 0
        valores(22, 10) = 0
        valores(22, 11) = 0.999
        valores(22, 12) = 0.9992

        '1-butene
        nombres(23) = "1-Butene (α-butylene)"
        valores(23, 1) = 114.98
        valores(23, 2) = 121.42
        valores(23, 3) = 121.29
        valores(23, 4) = 0.1871
        valores(23, 5) = 0.1732
        valores(23, 6) = 0.1673
        valores(23, 7) = 56.108
        valores(23, 8) = 107.46
        valores(23, 9) = 113.38
        valores(23, 10) = 113.36
        valores(23, 11) = 0.965
        valores(23, 12) = 0.97

        ' cis-2-butene (Z-β-butylene)
        nombres(24) = "cis-2-Butene (Z-β-butylene)"
        valores(24, 1) = 114.69
        valores(24, 2) = 121.12
        valores(24, 3) = 120.99
        valores(24, 4) = 0.1975
        valores(24, 5) = 0.1817
        valores(24, 6) = 0.1761
        valores(24, 7) = 56.108
        valores(24, 8) = 107.18
        valores(24, 9) = 113.09
        valores(24, 10) = 113.06
        valores(24, 11) = 0.961
        valores(24, 12) = 0.967

        'trans-2-butene (E-β-butylene)
        nombres(25) = "trans-2-Butene (E-β-butylene)"
        valores(25, 1) = 114.54
        valores(25, 2) = 120.96
        valores(25, 3) = 120.83
        valores(25, 4) = 0.1975
        valores(25, 5) = 0.1789
        valores(25, 6) = 0.1761
        valores(25, 7) = 56.108
        valores(25, 8) = 107.02
        valores(25, 9) = 112.91
        valores(25, 10) = 112.9
        valores(25, 11) = 0.961
        valores(25, 12) = 0.968

        'Hidrógeno (H2)
        nombres(26) = "Hydrogen"
        valores(26, 1) = 12.102
        valores(26, 2) = 12.788
        valores(26, 3) = 12.767
        ' Hydrogen's negative B entries pull the Z sums down when it is mixed with the other
        ' components; each sum is squared before it is subtracted from 1, so the sign of the total
        ' does not change Z.
        valores(26, 4) = -0.004
        valores(26, 5) = -0.0048
        valores(26, 6) = -0.0051
        valores(26, 7) = 2.0159
        valores(26, 8) = 10.223
        valores(26, 9) = 10.777
        valores(26, 10) = 10.784
        valores(26, 11) = 1.0006
        valores(26, 12) = 1.0006

        Dim i As Integer
        For i = 0 To 26
            'esto llena las dos primeras columnas del DataGridView con el número de compuesto y el nombre del
            'componente en ingles, y la columna 5 con su masa molar.
            'se hace desde i=0 hasta i=26 para que escribas los 27 componentes
            DataGridView1.Rows.Add(i, nombres(i))
            ' Rows(i) is the row just added only if the grid had no rows before this loop; cell 0
            ' then holds i, which Button2_Click uses to index Coefs and valores.
            DataGridView1.Rows(i).Cells(5).Value = valores(i, 7)
        Next

        traduceIngles()

        ' Index 0 is the mode Button2_Click treats as mole percent, copying column 2 straight into
        ' molar.
        ComboBox2.SelectedIndex = 0

        ' When Label126 is visible, component 0 (methane) is preset to 90 in column 2 before
        ' sumaPorcentajes and ConvertirAconcentracionMolar run, so those routines see a nonempty
        ' composition.
        If Label126.Visible = True Then
            DataGridView1.Rows(0).Cells(2).Value = 90
            sumaPorcentajes()
            ConvertirAconcentracionMolar()
        End If

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove

    End Sub

    Private Sub suma_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles suma.TextChanged

    End Sub

    Private Sub TextBox_20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Works in four passes over the grid rows. It reads column 2 into Coefs, accumulates x/Z sums,
    ''' converts the entries to mole percent in molar according to ComboBox2, and then forms
    ''' weighted sums from valores. It then derives Z, densities, calorific values and Wobbe indices
    ''' and writes each one rounded to its control.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim VolMolar_0, VolMolar_15, VolMolar_20 As Double
        ' Coefs is indexed by the component number read from grid column 0, so that number must
        ' stay within 0 to 100.
        Dim Coefs(100) As Double
        Dim PCS_0_0, PCS_15_15, PCS_15_0 As Double
        Dim sumPCS_0_0, sumPCS_15_15, sumPCS_15_0, sumB_15 As Double
        Dim molarMixture As Double = 0
        Dim sumPCI_0_0, sumPCI_15_15, sumB_20, PMmed As Double
        Dim sumPCI_15_0, sumB_0 As Double
        Dim PCI_0_0, PCI_15_15, PCI_15_0 As Double
        Dim Z_0, Z_15, Z_20 As Double
        Dim EspecificGravity_0, EspecificGravity_15, EspecificGravity_20, SumaMoles_0, SumaMoles_15 As Double
        Dim filas, i As Integer

        'variables iniciados en 0
        sumPCS_0_0 = 0
        ' All accumulators are reset on each click, so sums never carry over between calculations.
        ' molar is a field and is not cleared here; below, only entries for nonzero coefficients
        ' are overwritten.
        sumPCS_15_15 = 0
        sumPCS_15_0 = 0
        PCS_0_0 = 0
        PCS_15_15 = 0
        PCS_15_0 = 0
        sumPCI_0_0 = 0
        sumPCI_15_15 = 0
        sumPCI_15_0 = 0
        PCI_0_0 = 0
        PCI_15_15 = 0
        PCI_15_0 = 0
        sumB_0 = 0
        sumB_15 = 0
        sumB_20 = 0
        PMmed = 0
        EspecificGravity_0 = 0
        EspecificGravity_15 = 0
        EspecificGravity_20 = 0
        VolMolar_0 = 0
        VolMolar_15 = 0
        VolMolar_20 = 0
        SumaMoles_0 = 0
        SumaMoles_15 = 0

        ' filas is the index of the last grid row, and the loops run to filas − 1, so that final
        ' row is never read; with 28 rows the loops cover indexes 0 to 26.
        filas = DataGridView1.Rows.Count - 1

        For i = 0 To filas - 1 'obtener valores de las columnas y enviarlos a la matriz coeficientes

            'Aqui llena la matriz Coeficientes
            If (IsNumeric(DataGridView1.Rows(i).Cells(2).Value)) Then
                ' The slot comes from cell 0, the component number written at load, not from the
                ' row position, so a reordered grid still lines up with valores; the cell objects
                ' are converted to Integer and Double at run time.
                Coefs(DataGridView1.Rows(i).Cells(0).Value) = DataGridView1.Rows(i).Cells(2).Value 'COEFS = COEFICIENTE DE CADA COMPONENTE
            Else
                ' Blank or non-numeric entries become 0, and the later passes skip or silently
                ' leave out components whose coefficient is 0.
                Coefs(DataGridView1.Rows(i).Cells(0).Value) = 0  'si no hay nada pongo 0

            End If
        Next
        For i = 0 To filas - 1
            If Coefs(i) = 0 Then
            Else
                ' Sums of x/Z for each component. SumaMoles_15 is the normaliser for volume-percent
                ' input.
                SumaMoles_0 = SumaMoles_0 + ((Coefs(i)) / valores(i, 11)) 'obtener zo y zb
            End If
            If Coefs(i) = 0 Then
            Else
                SumaMoles_15 = SumaMoles_15 + ((Coefs(i)) / valores(i, 12))
            End If
        Next


        ' The mode is read from ComboBox2 inside the loop, but nothing in the loop changes it, so
        ' one click uses a single mode for all rows.
        For i = 0 To filas - 1
            If ComboBox2.SelectedIndex = 0 Then
                If Coefs(i) = 0 Then
                Else
                    molar(i) = Coefs(i) 'Si está en fraccion molar copíalo en la matriz de fraccion molar (molar(n))
                End If
            End If
            If ComboBox2.SelectedIndex = 1 Then ' "ComboBox2.SelectedIndex= 1" es para cuando pones PorcentPeso, lo que hay que hacer es convertirlo a molar
                ' The conversion is invoked on every pass of this loop, just before one element of
                ' constantes.FraccionMolar is read.
                ConvertirAfraccionMolar()
                If Coefs(i) = 0 Then
                Else
                    molar(i) = constantes.FraccionMolar(i) 'si en la columna3 esta en porcentaje peso pasalo a fraccion molar
                End If
            End If
            If ComboBox2.SelectedIndex = 2 Then
                If Coefs(i) = 0 Then
                Else
                    ' Volume percent to mole percent: x_i = 100 · (v_i / Zb_i) / Σ(v_j / Zb_j).
                    ' For 50 % methane and 50 % ethane: 50/0.998 = 50.10 and 50/0.9915 = 50.43, a
                    ' total of 100.53, so methane becomes 49.84 %. SumaMoles_15 is only nonzero when
                    ' some entry is nonzero, and only those entries reach this division.
                    molar(i) = ((100 * (Coefs(i) / valores(i, 12))) / SumaMoles_15) 'pasalo a molar, pero solo si hay valores > 0
                End If
            End If
        Next

        ' A component contributes only when its molar value is nonzero, its coefficient is above 0
        ' and its molar value is at most 100. A negative entry, or one above 100, shows one
        ' message per such row, is left out of every sum, and the calculation still finishes.
        For i = 0 To filas - 1
            If Not (molar(i) = 0) Then
                If Coefs(i) > 0 And molar(i) <= 100 Then 'sumar solo si la concentracion es positiva y a la vez menor que 100

                    molarMixture += molar(i) 'sumatorio de todos los compuestos en porcentaje molar debe ser =100
                    ' Each calorific sum is a molar-weighted mean of the component values, with
                    ' the percentage divided by 100. Which column feeds which condition is fixed
                    ' by these lines and by the matching divisions by Z_0 or Z_15 below.
                    sumPCS_0_0 += ((molar(i)) * valores(i, 2)) / 100 '0,0 GCV real ; (molar(n))/100 = valores fraccion molar(n)
                    sumPCS_15_15 += ((molar(i)) * valores(i, 1)) / 100 ' 15,15 GCV base
                    sumPCS_15_0 += ((molar(i)) * valores(i, 3)) / 100 '15,0 GCV ideal
                    sumPCI_0_0 += ((molar(i)) * valores(i, 9)) / 100 '0,0 NCV real
                    sumPCI_15_15 += ((molar(i)) * valores(i, 8)) / 100 ' 15,15 NCV base
                    sumPCI_15_0 += ((molar(i)) * valores(i, 10)) / 100 ' NCV ideal
                    ' The B sums keep the full percentage, unlike the calorific sums, and are
                    ' divided by 100 only when Z is formed after the loop.
                    sumB_0 += ((molar(i)) * valores(i, 4))
                    sumB_15 += ((molar(i)) * valores(i, 5))
                    sumB_20 += ((molar(i)) * valores(i, 6))
                    ' For pure methane, PMmed = 100 × 16.043 / 100 = 16.043.
                    PMmed += ((molar(i)) * valores(i, 7)) / 100
                Else
                    If Not (Coefs(i) = 0) Then

                        MsgBox("Concentration of each component must be between 0% and 100%")
                    End If
                End If
            End If
        Next

        'factor de compresibilidad: Z = 1 - (suma de x(i) * raiz(b(i)))^2
        Z_0 = (1 - ((sumB_0 / 100) ^ 2))
        ' Z_15 and Z_20 take the same form from columns 5 and 6; for pure methane, Z_15 = 1 −
        ' 0.0447² ≈ 0.99800.
        Z_15 = (1 - ((sumB_15 / 100) ^ 2))
        Z_20 = (1 - ((sumB_20 / 100) ^ 2))
        ' Only the displayed text is rounded; the unrounded Z values feed every later result.
        z0.Text = Math.Round(Z_0, 4)
        z15.Text = Math.Round(Z_15, 4)
        z20.Text = Math.Round(Z_20, 4)
        ' Each relative density scales PMmed by a fixed factor and divides by a fixed constant
        ' times Z, so a lower Z raises it. For pure methane, 0.99941 × 16.043 / (28.9626 ×
        ' 0.997599) ≈ 0.5549.
        EspecificGravity_0 = (0.99941 * PMmed) / (28.9626 * Z_0)
        EspecificGravity_15 = (0.99958 * PMmed) / (28.9626 * Z_15)
        EspecificGravity_20 = (0.99963 * PMmed) / (28.9626 * Z_20)
        densidadrelativa_0.Text = Math.Round(EspecificGravity_0, 4)
        densidadrelativa_15.Text = Math.Round(EspecificGravity_15, 4)
        densidadrelativa_20.Text = Math.Round(EspecificGravity_20, 4)

        'VolMolar_0 = 1000*Z*Ru*T/P
        VolMolar_0 = (1000 * Z_0 * 8.31451 * 273.15 / 101325)
        VolMolar_15 = (1000 * Z_15 * 8.31451 * 288.15 / 101325)
        VolMolar_20 = (1000 * Z_20 * 8.31451 * 293.15 / 101325)
        ' Density is PMmed divided by molar volume. For pure methane, VolMolar_0 = 1000 × 0.997599
        ' × 8.31451 × 273.15 / 101325 ≈ 22.360, so densidadreal_0 shows 16.043 / 22.360 ≈ 0.7175.
        densidadreal_0.Text = Math.Round(PMmed / VolMolar_0, 4)
        densidadreal_15.Text = Math.Round(PMmed / VolMolar_15, 4)
        densidadreal_20.Text = Math.Round(PMmed / VolMolar_20, 4)

        'a = Cantidad de cada componente (CantidadComponente, molar/porcentaje de cada comp) * valor de GCV para esa componente
        PCS_0_0 = sumPCS_0_0 / Z_0
        PCS_15_15 = sumPCS_15_15 / Z_15
        ' The _15_0 gross and net results divide by Z_0, not Z_15, so they share the 0 °C
        ' compressibility with the _0_0 pair.
        PCS_15_0 = sumPCS_15_0 / Z_0
        PCI_0_0 = sumPCI_0_0 / Z_0
        PCI_15_15 = sumPCI_15_15 / Z_15
        PCI_15_0 = sumPCI_15_0 / Z_0

        ' The _a box shows the value as computed; for pure methane, PCS_0_0 = 39.84 / 0.997599 ≈
        ' 39.936. The _b and _c boxes multiply that value by two fixed factors before rounding to
        ' three decimals.
        PoderCalSup_0_0_a.Text = Math.Round(PCS_0_0, 3)
        PoderCalSup_0_0_b.Text = Math.Round(PCS_0_0 * 0.23884589662749595, 3)

        PoderCalSup_0_0_c.Text = Math.Round(PCS_0_0 * 0.2777777777777778, 3)

        ' Here the product is rounded to three decimals first and only then multiplied by 1000, so
        ' the _d box holds no more precision than the _b box; every _d output below uses the same
        ' order.
        PoderCalSup_0_0_d.Text = Math.Round(PCS_0_0 * 0.23884589662749595, 3) * 1000

        PoderCalSup_15_15_a.Text = Math.Round(PCS_15_15, 3)
        PoderCalSup_15_15_b.Text = Math.Round(PCS_15_15 * 0.23884589662749595, 3)
        PoderCalSup_15_15_c.Text = Math.Round(PCS_15_15 * 0.2777777777777778, 3)
        PoderCalSup_15_15_d.Text = Math.Round(PCS_15_15 * 0.23884589662749595, 3) * 1000

        PoderCalSup_15_0_a.Text = Math.Round(PCS_15_0, 3)
        PoderCalSup_15_0_b.Text = Math.Round(PCS_15_0 * 0.23884589662749595, 3)
        PoderCalSup_15_0_c.Text = Math.Round(PCS_15_0 * 0.2777777777777778, 3)
        PoderCalSup_15_0_d.Text = Math.Round(PCS_15_0 * 0.23884589662749595, 3) * 1000

        '////////////////////PODER CALORIFICO INFERIOR//////////////////////////////
        PoderCalInf_0_0_a.Text = Math.Round(PCI_0_0, 3)
        PoderCalInf_0_0_b.Text = Math.Round((PCI_0_0 * 0.23884589662749595), 3)
        PoderCalInf_0_0_c.Text = Math.Round((PCI_0_0 * 0.2777777777777778), 3)
        PoderCalInf_0_0_d.Text = Math.Round((PCI_0_0 * 0.23884589662749595), 3) * 1000

        ' The net outputs repeat the gross pattern at each condition: the raw value, the two
        ' factor-scaled values, and the rounded value times 1000.
        PoderCalInf_15_15_a.Text = Math.Round(PCI_15_15, 3)
        PoderCalInf_15_15_b.Text = Math.Round((PCI_15_15 * 0.23884589662749595), 3)
        PoderCalInf_15_15_c.Text = Math.Round((PCI_15_15 * 0.2777777777777778), 3)
        PoderCalInf_15_15_d.Text = Math.Round((PCI_15_15 * 0.23884589662749595), 3) * 1000

        PoderCalInf_15_0_a.Text = Math.Round(PCI_15_0, 3)
        PoderCalInf_15_0_b.Text = Math.Round((PCI_15_0 * 0.23884589662749595), 3)
        PoderCalInf_15_0_c.Text = Math.Round((PCI_15_0 * 0.2777777777777778), 3)
        PoderCalInf_15_0_d.Text = Math.Round((PCI_15_0 * 0.23884589662749595), 3) * 1000

        '/////////////////WOBBES SUPERIOR///////////////////////
        wobbesup_0_0_a.Text = Math.Round(((PCS_0_0 / (EspecificGravity_0 ^ 0.5))), 3)
        ' Each Wobbe value divides a gross calorific value by the square root of the relative
        ' density at the matching condition, and the 15_0 ones again use the 0 °C density. If no
        ' component was accepted, PMmed and the relative density are 0, so these become 0/0, and
        ' Math.Round passes the NaN result through to the text.
        wobbesup_0_0_b.Text = Math.Round((PCS_0_0 * 0.23884589662749595) / (EspecificGravity_0 ^ 0.5), 3)
        wobbesup_0_0_c.Text = Math.Round((PCS_0_0 * 0.2777777777777778) / (EspecificGravity_0 ^ 0.5), 3)
        wobbesup_15_15_a.Text = Math.Round(((PCS_15_15) / (EspecificGravity_15 ^ 0.5)), 3)
        wobbesup_15_15_b.Text = Math.Round((PCS_15_15 * 0.23884589662749595) / (EspecificGravity_15 ^ 0.5), 3)
        wobbesup_15_15_c.Text = Math.Round((PCS_15_15 * 0.2777777777777778) / (EspecificGravity_15 ^ 0.5), 3)
        wobbesup_15_0_a.Text = Math.Round(((PCS_15_0) / (EspecificGravity_0 ^ 0.5)), 3)
        wobbesup_15_0_b.Text = Math.Round((PCS_15_0 * 0.23884589662749595 / (EspecificGravity_0 ^ 0.5)), 3)
        wobbesup_15_0_c.Text = Math.Round((PCS_15_0 * 0.2777777777777778 / (EspecificGravity_0 ^ 0.5)), 3)
        ' PMmed is shown last, rounded to three decimals, for example 16.043 for pure methane.
        PMmedio.Text = Math.Round(PMmed, 3)


    End Sub

    Private Sub TextBox_1_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub TextBox_1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub MaskedTextBox2_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs)
    End Sub

    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub component17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub component18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub component19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub component20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub component1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub component16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub component2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub component3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub component4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub component5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub component6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub component7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub component8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub component9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub component10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub component11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub component12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub component13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub component14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub component15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox_3_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs)
    End Sub

    Private Sub TextBox_4_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs)

    End Sub

    Private Sub TextBox_5_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs)

    End Sub

    Private Sub TextBox_6_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs)

    End Sub

    Private Sub TextBox_7_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs)

    End Sub

    Private Sub TextBox_8_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs)

    End Sub

    Private Sub TextBox_9_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs)

    End Sub

    Private Sub TextBox_10_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs)

    End Sub

    Private Sub TextBox_11_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs)

    End Sub

    Private Sub TextBox_12_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs)

    End Sub

    Private Sub TextBox_20_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs)

    End Sub

    Private Sub TextBox_14_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs)

    End Sub

    Private Sub TextBox_15_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs)

    End Sub

    Private Sub TextBox_16_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs)

    End Sub

    Private Sub TextBox_17_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs)

    End Sub

    Private Sub TextBox_18_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs)

    End Sub

    Private Sub TextBox_19_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs)

    End Sub

    Private Sub TextBox_1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Validated(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox_1_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs)

    End Sub
End Class
