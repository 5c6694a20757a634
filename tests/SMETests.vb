''' <summary>
''' Exercises the main window through its own controls; each test builds a fresh main form the way
''' the application framework does at startup, and closes every open form afterwards. Show picks a
''' bike and clicks the show button, returning any message box through Caught, so Nothing means the
''' choice was accepted. The About and calculator windows are shared My.Forms default instances, so
''' these tests rely on running one at a time.
''' </summary>
Public Class SMETests
    Implements IDisposable

    Private ReadOnly Forms As Object = Global.Motorcyclopedia.My.MyProject.Forms
    Private ReadOnly Main As SME

    Public Sub New()
        Dim app = Global.Motorcyclopedia.My.MyProject.Application
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Main = app.GetType().GetProperty("MainForm", flags).GetValue(app)
        Main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Copied to a list first, because closing a form removes it from OpenForms while the loop
        ' runs.
        For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
            open.Close()
        Next
    End Sub

    Private Function Show(ByVal bike As String) As String
        ' An unlisted name yields index -1, which clears the selection, and the Text line then
        ' leaves it as typed text.
        Main.cbbike.SelectedIndex = Main.cbbike.Items.IndexOf(bike)
        Main.cbbike.Text = bike
        Return Caught(AddressOf Main.btnShow.PerformClick)
    End Function

    <Fact>
    Public Sub StartsWithItsImagesAndLogo()
        Assert.Same(Forms.SME, Main)
        Assert.Equal(23, Main.BikesList.Images.Count)
        Assert.NotNull(Main.PictureBox1.Image)
    End Sub

    <Fact>
    Public Sub AboutOpensAndBackHidesIt()
        Main.miAbout.PerformClick()
        Dim about As About = Forms.About
        Assert.True(about.Visible)
        Assert.Equal(Main.Label1.Text, about.Label1.Text)
        about.btnExit.PerformClick()
        Assert.False(about.Visible)
    End Sub

    <Fact>
    Public Sub ShowsTheBikePicked()
        Assert.Null(Show("Suzuki GSX1400"))
        Assert.StartsWith("ENGINE: 1402cc", Main.lblDesc.Text)
        Assert.NotNull(Main.pbbike.Image)
    End Sub

    <Fact>
    Public Sub EveryBikeInTheListHasItsOwnCase()
        Dim texts As New List(Of String)
        For Each bike As String In Main.cbbike.Items
            If bike.StartsWith("Suzuki") Then
                Assert.Null(Show(bike))
                texts.Add(Main.lblDesc.Text)
            End If
        Next
        ' Each Suzuki entry must produce a different description, 23 in all.
        Assert.Equal(23, texts.Distinct().Count())
    End Sub

    <Fact>
    Public Sub WrongChoicesAreRefused()
        Dim before = Main.lblDesc.Text
        Assert.Equal("Selection Error: Please select a Bike", Caught(AddressOf Main.btnShow.PerformClick))
        Assert.Equal("Selection Error: Please select a Bike", Show(""))
        ' A placeholder, a category header and an unlisted model all get the second message, and
        ' none of them changes the description.
        For Each wrong In {"Please select a bike....", "[SCOOTERS]", "Suzuki Katana"}
            Assert.Equal("Error: Please select a bike from the list.", Show(wrong))
        Next
        Assert.Equal(before, Main.lblDesc.Text)
    End Sub

    <Fact>
    Public Sub ExitClosesTheMainWindow()
        Main.btnExit.PerformClick()
        Assert.True(Main.IsDisposed)
        ' Once the main form is disposed, My.Forms hands out a new instance here.
        Dim again As SME = Forms.SME
        again.Show()
        again.miExit.PerformClick()
        Assert.True(again.IsDisposed)
    End Sub

    <Fact>
    Public Sub CalculatorOpensAndKeepsItsValuesAfterBack()
        Main.miCalc.PerformClick()
        Dim calc As percal = Forms.percal
        Assert.True(calc.Visible)
        Assert.True(Main.Enabled)
        calc.txtPower.Text = "10"
        calc.btnExit.PerformClick()
        Assert.False(calc.Visible)
        Main.miCalc.PerformClick()
        Assert.Same(calc, Forms.percal)
        Assert.True(calc.Visible)
        Assert.Equal("10", calc.txtPower.Text)
    End Sub
End Class
