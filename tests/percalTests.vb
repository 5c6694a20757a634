''' <summary>
''' Drives the power and torque calculator through its inputs and buttons, showing the shared
''' My.Forms instance for each test and closing it afterwards. Calculate fills both values, picks
''' both units and clicks calculate, returning any message box through Caught. Power and Torque join
''' each quantity's four result labels with spaces, so three spaces mean all four labels are empty.
''' </summary>
Public Class percalTests
    Implements IDisposable

    ''' <summary>
    ''' Read anew for each test; Close in Dispose disposes the previous form, so My.Forms gives each
    ''' test a fresh calculator.
    ''' </summary>
    Private ReadOnly Calc As percal = Global.Motorcyclopedia.My.MyProject.Forms.percal

    Public Sub New()
        Calc.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Calc.Close()
    End Sub

    Private Function Calculate(ByVal power As String, ByVal powerUnit As String, ByVal torque As String, ByVal torqueUnit As String) As String
        Calc.txtPower.Text = power
        Calc.txtTorq.Text = torque
        ' An unlisted unit gives index -1, so setting Text afterwards leaves it as a typed,
        ' unselected entry.
        Calc.cbPower.SelectedIndex = Calc.cbPower.Items.IndexOf(powerUnit)
        Calc.cbPower.Text = powerUnit
        Calc.cbTorque.SelectedIndex = Calc.cbTorque.Items.IndexOf(torqueUnit)
        Calc.cbTorque.Text = torqueUnit
        Return Caught(AddressOf Calc.btnCalc.PerformClick)
    End Function

    Private Function Power() As String
        Return String.Join(" ", Calc.lblPKW.Text, Calc.lblPHP.Text, Calc.lblPBHP.Text, Calc.lblPPS.Text)
    End Function

    Private Function Torque() As String
        Return String.Join(" ", Calc.lblONM.Text, Calc.lblOKG.Text, Calc.lblOFT.Text, Calc.lblOIP.Text)
    End Function

    <Fact>
    Public Sub ConvertsPowerFromEachUnit()
        Dim results As New List(Of String)
        For Each unit In {"KW", "HP", "BHP", "PS"}
            Assert.Null(Calculate("10", unit, "10", "NM"))
            results.Add(Power())
        Next
        ' Each row is one source unit at 10; for example, 10 KW reads 13.4 HP, 12.1 BHP and 13.6
        ' PS.
        Assert.Equal({"10 13.4 12.1 13.6", "7.4 10 9 10.1", "8.2 11 10 11.2", "7.4 9.9 8.9 10"}, results)
    End Sub

    <Fact>
    Public Sub ConvertsTorqueFromEachUnit()
        Dim results As New List(Of String)
        For Each unit In {"NM", "kg-F", "ft-P", "in-P"}
            ' Inch-pounds use 10000, so the converted values are large: 10000 in-P reads 1129.8 NM
            ' and 833.3 ft-P.
            Assert.Null(Calculate("10", "KW", If(unit = "in-P", "10000", "10"), unit))
            results.Add(Torque())
        Next
        Assert.Equal({"10 1.0 7.4 88.5", "98.1 10 72.3 868", "13.6 1.4 10 120", "1129.8 115.2 833.3 10000"}, results)
    End Sub

    <Fact>
    Public Sub RefusesBadInputInOrder()
        ' Each step pairs power, power unit, torque, torque unit and the expected message with the
        ' control that must then hold focus. Power is checked before torque, and values before
        ' units.
        Dim steps = {({"", "", "", "", "Text Input Error: Please enter a power value"}, Calc.txtPower),
                     ({"ten", "", "", "", "Input Format Error: Power must be a numeric value"}, Calc.txtPower),
                     ({"10", "", "", "", "Text Input Error: Please enter a torque value"}, Calc.txtTorq),
                     ({"10", "", "1e", "", "Input Format Error: Torque must be a numeric value"}, Calc.txtTorq),
                     ({"10", "", "10", "", "Selection Error: Please select a Power Unit"}, Calc.cbPower),
                     ({"10", "KW", "10", "", "Selection Error: Please select a Torque Unit"}, Calc.cbTorque)}
        For Each [step] In steps
            Dim given = [step].Item1
            Assert.Equal(given(4), Calculate(given(0), given(1), given(2), given(3)))
            Assert.Same([step].Item2, Calc.ActiveControl)
            Assert.Equal("   ", Power())
            Assert.Equal("   ", Torque())
        Next
    End Sub

    <Fact>
    Public Sub TypedUnitsAreRefusedForTheirQuantityOnly()
        Assert.Equal("Input Error: Please chose a unit of Measurement and enter a Powervalue.", Calculate("10", "kilowatt", "10", "NM"))
        Assert.Equal("   ", Power())
        Assert.Equal("10 1.0 7.4 88.5", Torque())
        ' A refused torque unit still converts power, while the torque labels keep the result of
        ' the previous calculation.
        Assert.Equal("Input Error: Please chose a unit of Measurement and enter a torque value.", Calculate("10", "KW", "10", "newton"))
        Assert.Equal("10 13.4 12.1 13.6", Power())
        Assert.Equal("10 1.0 7.4 88.5", Torque())
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheInputsAndZeroesTheOutputs()
        Calculate("10", "KW", "10", "NM")
        Calc.btnClear.PerformClick()
        Assert.Equal("0 0 0 0", Power())
        Assert.Equal("0 0 0 0", Torque())
        Assert.Equal("", Calc.txtPower.Text & Calc.txtTorq.Text)
        Assert.Same(Calc.txtPower, Calc.ActiveControl)
    End Sub
End Class
