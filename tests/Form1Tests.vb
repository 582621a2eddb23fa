Imports System.Reflection
Imports GNCALC

' Drives the real Form1 as a user does: cells are typed through the grid's editor, buttons are
' pressed and the units list is changed. MsgBox and InputBox are modal, so while the form is open
' a timer answers each dialog with reply and keeps its message in messages.
Public Class Form1Tests
    Implements IDisposable
    ''' <summary>
    ''' These are indexes into ComboBox2's list, set through SelectedIndex, and stand for mol, mass
    ''' and volume percent in the tests below.
    ''' </summary>
    Const Mol = 0, Mass = 1, Volume = 2
    ''' <summary>
    ''' These are grid row indexes of the components; every value the tests type or read is in
    ''' column 2 of these rows.
    ''' </summary>
    Const Methane = 0, Ethane = 1, Propane = 2, Hexane = 8, Heptane = 13, Octane = 14

    ''' <summary>
    ''' One entry is added per dialog answered, so Assert.Single and Assert.Empty on it count the
    ''' dialogs a step raised.
    ''' </summary>
    Private ReadOnly messages As New List(Of String)
    ''' <summary>
    ''' This text goes into every text box of a dialog before it is accepted, so an InputBox returns
    ''' it.
    ''' </summary>
    Private reply As String = ""
    ''' <summary>
    ''' The timer runs on the UI message loop, so its ticks still fire inside a modal dialog's own
    ''' loop and can close it.
    ''' </summary>
    Private ReadOnly answerer As New Timer With {.Interval = 50}

    ''' <summary>
    ''' The answerer is started before the form is built and shown, so a dialog raised while loading
    ''' is answered too; a second call would attach Answer twice.
    ''' </summary>
    Private Function Opened() As Form1
        AddHandler answerer.Tick, AddressOf Answer
        answerer.Start()
        Dim f As New Form1
        f.Show()
        Return f
    End Function

    Private Sub Answer(sender As Object, e As EventArgs)
        ' ToList copies the modal forms first, because clicking a dialog's accept button closes it
        ' and changes Application.OpenForms during the loop.
        For Each dialog As Form In Application.OpenForms.Cast(Of Form).Where(Function(d) d.Modal).ToList()
            ' If the dialog type has a private instance field of this name, its value is the
            ' recorded message; otherwise the dialog's label texts are joined with spaces.
            Dim text = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            messages.Add(If(text IsNot Nothing, CStr(text.GetValue(dialog)), String.Join(" ", dialog.Controls.OfType(Of Label).Select(Function(l) l.Text))))
            For Each box In dialog.Controls.OfType(Of TextBox)()
                box.Text = reply
            Next
            ' Accepting closes the dialog and returns control to the code in Form1 that opened it.
            CType(dialog.AcceptButton, Button).PerformClick()
        Next
    End Sub

    ''' <summary>
    ''' xUnit builds a new instance for each test and disposes it afterwards, so the timer stops
    ''' when each test ends.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        answerer.Dispose()
    End Sub

    ''' <summary>
    ''' Typing through the editor runs the grid's edit and validation events as a user would, and
    ''' EndEdit commits the text to column 2.
    ''' </summary>
    Private Shared Sub Type(f As Form1, row As Integer, text As String)
        f.DataGridView1.CurrentCell = f.DataGridView1.Rows(row).Cells(2)
        f.DataGridView1.BeginEdit(True)
        f.DataGridView1.EditingControl.Text = text
        f.DataGridView1.EndEdit()
    End Sub

    ''' <summary>
    ''' CDbl turns an empty (Nothing) cell into 0.
    ''' </summary>
    Private Shared Function Shown(f As Form1, row As Integer) As Double
        Return CDbl(f.DataGridView1.Rows(row).Cells(2).Value)
    End Function

    <Fact>
    Sub StartListsTheComponentsInEnglishWithMethaneFixedAt90()
        Using f = Opened()
            ' There are 28 component rows, with hydrogen in row 26 and its molar mass in column 5.
            Assert.Equal(28, f.DataGridView1.Rows.Count)
            Assert.Equal("Hydrogen", f.DataGridView1.Rows(26).Cells(1).Value)
            Assert.Equal(2.0159, f.DataGridView1.Rows(26).Cells(5).Value)
            Assert.Equal("% mol/mol", f.ComboBox2.Text)
            Assert.Equal("Composition", f.TabPage1.Text)
            Assert.True(f.Label126.Visible)
            ' Methane alone at 90 gives a total of 90 and 10 left to reach 100.
            Assert.Equal(90.0, Shown(f, Methane))
            Assert.Equal("90", f.suma.Text)
            Assert.Equal("10", f.resto.Text)
        End Using
    End Sub

    <Fact>
    Sub EnteringTheCompositionUpdatesTheTotalsClearsTextAndKeepsMethane()
        Using f = Opened()
            ' With ethane at 5, the total is 90 + 5 = 95 and the remainder is 100 − 95 = 5.
            Type(f, Ethane, "5")
            Assert.Equal("95", f.suma.Text)
            Assert.Equal("5", f.resto.Text)

            ' Non-numeric text leaves the cell empty and the total stays at 95.
            Type(f, Propane, "abc")
            Assert.Null(f.DataGridView1.Rows(Propane).Cells(2).Value)
            Assert.Equal("95", f.suma.Text)

            ' An edit to methane raises one dialog and leaves its value at 90.
            Type(f, Methane, "50")
            Assert.Contains("demo version", Assert.Single(messages))
            Assert.Equal(90.0, Shown(f, Methane))
        End Using
    End Sub

    <Fact>
    Sub APercentCellTakesOneDecimalSeparatorWhicheverKeyIsUsed()
        ' The expected separator comes from the current culture, so the test holds under either a
        ' "." or a "," locale.
        Dim separator = Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        Dim otherKey = If(separator = ".", ","c, "."c)
        Using f = Opened()
            Dim press = Function(text As String)
                            f.DataGridView1.CurrentCell = f.DataGridView1.Rows(Propane).Cells(2)
                            f.DataGridView1.BeginEdit(True)
                            f.DataGridView1.EditingControl.Text = text
                            Dim key As New KeyPressEventArgs(otherKey)
                            ' OnKeyPress is protected, so reflection raises KeyPress on the
                            ' editing control as a real keystroke would.
                            GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DataGridView1.EditingControl, {key})
                            f.DataGridView1.CancelEdit()
                            Return key
                        End Function

            ' With no separator typed yet, the other key is turned into the culture's separator;
            ' once the text holds one, a further one is marked Handled and dropped.
            Dim accepted = press("15")
            Assert.False(accepted.Handled)
            Assert.Equal(separator, CStr(accepted.KeyChar))
            Assert.True(press("1" & separator & "5").Handled)
        End Using
    End Sub

    <Fact>
    Sub NormalizeAndCalculateInMolPercentGivesMethanesValues()
        Using f = Opened()
            ' Button6 normalizes the total to 100, so methane alone goes from 90 to 100 without a
            ' dialog.
            f.Button6.PerformClick()
            Assert.Empty(messages)
            Assert.Equal(100.0, Shown(f, Methane))
            Assert.Equal("100", f.suma.Text)
            Assert.Equal(0.998, CDbl(f.z15.Text))
            Assert.Equal(0.5548, CDbl(f.densidadrelativa_15.Text))
            Assert.Equal(37.782, CDbl(f.PoderCalSup_15_15_a.Text), 0.0011)
            Assert.Equal(50.72, CDbl(f.wobbesup_15_15_a.Text), 0.01)
            Assert.Equal(16.043, CDbl(f.PMmedio.Text))
        End Using
    End Sub

    ' 90 and 10 % m3/m3 are 89.941 and 10.059 mol %, and 90 and 10 % kg/kg are 94.404 and 5.596 mol %:
    ' neither gives the 17.446 of 90 and 10 mol %.
    <Theory>
    <InlineData(Volume, 17.454, 0.9976, 0.6039, 40.659)>
    <InlineData(Mass, 16.828, 0.9978, 0.5821, 39.382)>
    Sub NormalizeAndCalculateConvertsOtherUnitsToMolesFirst(unit As Integer, molarMass As Double, z As Double, relativeDensity As Double, grossCalorificValue As Double)
        Using f = Opened()
            ' Button1 resets the grid to methane at 90, so only methane 90 and ethane 10, in the
            ' chosen unit, reach Button6.
            f.ComboBox2.SelectedIndex = unit
            f.Button1.PerformClick()
            Type(f, Ethane, "10")
            f.Button6.PerformClick()
            Assert.Equal(molarMass, CDbl(f.PMmedio.Text))
            Assert.Equal(z, CDbl(f.z15.Text))
            Assert.Equal(relativeDensity, CDbl(f.densidadrelativa_15.Text))
            Assert.Equal(grossCalorificValue, CDbl(f.PoderCalSup_15_15_a.Text))
        End Using
    End Sub

    <Fact>
    Sub ChangingUnitsConvertsTheShownComposition()
        Using f = Opened()
            Type(f, Ethane, "5")

            ' The shown values sum to 100, so the conversion normalizes too. Taking 94.737 and
            ' 5.263 mol %, 94.737 · 16.043 = 1519.9 and 5.263 · 30.07 = 158.3, so methane is
            ' 1519.9 / 1678.2 = 90.569 % by mass.
            f.ComboBox2.SelectedIndex = Mass
            Assert.Contains("normalizar", Assert.Single(messages))
            Assert.Equal(90.569, Shown(f, Methane), 0.001)
            Assert.Equal(9.431, Shown(f, Ethane), 0.001)

            f.ComboBox2.SelectedIndex = Volume
            Assert.Equal(94.769, Shown(f, Methane), 0.001)
            Assert.Equal(5.231, Shown(f, Ethane), 0.001)

            ' Back in mol, methane is 90 / 95 · 100 = 94.737, the normalized entry.
            f.ComboBox2.SelectedIndex = Mol
            Assert.Equal(94.737, Shown(f, Methane), 0.001)
            Assert.Equal(5.263, Shown(f, Ethane), 0.001)
        End Using
    End Sub

    <Theory>
    <InlineData(Mass)>
    <InlineData(Volume)>
    Sub AComponentSetBackToZeroStaysZeroInTheOtherUnits(unit As Integer)
        Using f = Opened()
            f.ComboBox2.SelectedIndex = unit
            Type(f, Ethane, "10")
            ' Ethane is typed and then set back to zero in the other unit; in mol it must read
            ' exactly 0, leaving methane at 100.
            Type(f, Ethane, "0")
            f.ComboBox2.SelectedIndex = Mol
            Assert.Equal(0.0, Shown(f, Ethane))
            Assert.Equal(100.0, Shown(f, Methane))
        End Using
    End Sub

    <Fact>
    Sub DeleteClearsAllButMethaneAndRecomputes()
        Using f = Opened()
            Type(f, Ethane, "5")
            f.Button6.PerformClick()
            Assert.Equal(0.9978, CDbl(f.z15.Text))

            ' Button1 also recomputes the results, so z falls back to methane's value at 90 %.
            f.Button1.PerformClick()
            Assert.Null(f.DataGridView1.Rows(Ethane).Cells(2).Value)
            Assert.Equal(90.0, Shown(f, Methane))
            Assert.Equal("90", f.suma.Text)
            ' Methane alone at 90 %: 1 - (0.9 · 0.0447)² = 0.9984.
            Assert.Equal(0.9984, CDbl(f.z15.Text))
        End Using
    End Sub

    <Fact>
    Sub C6PlusSplitsTheAnswerAndTheUnitsListKeepsIt()
        Using f = Opened()
            Type(f, Ethane, "5")
            reply = "2"
            ' The InputBox answer of 2 is split over hexane, heptane and octane: 0.94932 + 0.7068
            ' + 0.34388 = 2.
            f.Button2.PerformClick()
            Assert.Contains("C6+", Assert.Single(messages))
            Assert.Equal(0.94932, Shown(f, Hexane), 0.000001)
            Assert.Equal(0.7068, Shown(f, Heptane), 0.000001)
            Assert.Equal(0.34388, Shown(f, Octane), 0.000001)

            ' A non-numeric answer leaves the split unchanged, so the total stays 90 + 5 + 2 = 97.
            reply = "abc"
            f.Button2.PerformClick()
            Assert.Equal(0.94932, Shown(f, Hexane), 0.000001)
            Assert.Equal("97", f.suma.Text)

            ' The converted values keep all three split rows, so they count in the mass
            ' composition.
            f.ComboBox2.SelectedIndex = Mass
            Assert.Equal(4.5803, Shown(f, Hexane), 0.0001)
            Assert.Equal(3.9652, Shown(f, Heptane), 0.0001)
            Assert.Equal(2.1993, Shown(f, Octane), 0.0001)
            Assert.Equal(80.8377, Shown(f, Methane), 0.0001)
        End Using
    End Sub
End Class
