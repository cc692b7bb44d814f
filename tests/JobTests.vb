' The forms are the program's default instances, which belong to the thread that uses them and
' are shared by the tests on that thread: the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test fills the questionnaire with Answer, opens and scores a results window with Calculate,
''' and then checks value labels and lights through Scales.
''' </summary>
Public Class JobTests

    Private Shared ReadOnly Property Forms As WindowsApplication1.My.MyProject.MyForms
        Get
            ' These are the program's default instances: each form property creates its form on
            ' first read, and assigning Nothing discards it so that the next read builds a new
            ' one.
            Return WindowsApplication1.My.MyProject.Forms
        End Get
    End Property

    ' Shows the questionnaire, writes value into every box and then values into the boxes from
    ' number first on.
    Private Shared Sub Answer(value As String, Optional first As Integer = 1, Optional values As String() = Nothing)
        ' Controls finds a box by its Name only among Form2's direct children, so moving a box
        ' into a panel would make this lookup return Nothing.
        Forms.Form2.Show()
        For number = 1 To 76
            ' Every box gets the same value, so each scale that values does not touch scores
            ' exactly that value.
            Forms.Form2.Controls("TextBox" & number).Text = value
        Next
        If values Is Nothing Then Return
        For index = 0 To values.Length - 1
            ' For example, first 9 and {"2","2","2","3"} fill boxes 9 to 12, all four items of the
            ' IT scale.
            Forms.Form2.Controls("TextBox" & (first + index)).Text = values(index)
        Next
    End Sub

    ' Opens a new results window through the questionnaire's button and presses CALCULAR.
    Private Shared Function Calculate() As TrafficLightForm
        ' This discards the earlier results window, so Form2's button opens a fresh one and no
        ' lights carry over.
        Forms.TrafficLightForm = Nothing
        Forms.Form2.Button1.PerformClick()
        Forms.TrafficLightForm.Button1.PerformClick()
        Return Forms.TrafficLightForm
    End Function

    ' Each scale's value label and its lights for a low, a middle and a high mean.
    Private Shared Function Scales(f As TrafficLightForm) As (Value As System.Windows.Forms.Label, Low As RectangleShape, Middle As RectangleShape, High As RectangleShape)()
        ' The entries are ordered Low, Middle, High by score, not by colour, so for the reversed
        ' scales such as IT the Low light is the red one.
        Return {
            (f.ValueLabel1, f.GreenEqBox, f.YellowEqBox, f.RedEqBox),
            (f.ValueLabel2, f.GreenRtBox, f.YellowRtBox, f.RedRtBox),
            (f.ValueLabel3, f.GreenEcBox, f.YellowEcBox, f.RedEcBox),
            (f.ValueLabel4, f.GreenEeBox, f.YellowEeBox, f.RedEeBox),
            (f.ValueLabel5, f.RedItBox, f.YellowIT, f.GreenIT),
            (f.ValueLabel6, f.RedPD, f.YellowPD, f.GreenPD),
            (f.ValueLabel7, f.RedPR, f.YellowPR, f.GreenPR),
            (f.ValueLabel8, f.RedTP, f.YellowTP, f.GreenTP),
            (f.ValueLabel9, f.RedRC, f.YellowRC, f.GreenRC),
            (f.ValueLabel10, f.GreenCL, f.YellowCL, f.RedCL),
            (f.ValueLabel11, f.RedASC, f.YellowASC, f.GreenASC),
            (f.ValueLabel12, f.RedASS, f.YellowASS, f.GreenASS),
            (f.ValueLabel13, f.RedCT, f.YellowCT, f.GreenCT),
            (f.ValueLabel14, f.RedQL, f.YellowQL, f.GreenQL),
            (f.ValueLabel15, f.GreenCH, f.YellowCH, f.RedCH),
            (f.ValueLabel16, f.RedCV, f.YellowCV, f.GreenCV),
            (f.ValueLabel17, f.RedJR, f.YellowJR, f.GreenJR),
            (f.ValueLabel18, f.RedAE, f.YellowAE, f.GreenAE),
            (f.ValueLabel19, f.RedST, f.YellowST, f.GreenST),
            (f.ValueLabel20, f.RedCLT, f.YellowCLT, f.GreenCLT),
            (f.ValueLabel21, f.RedSAT, f.YellowSAT, f.GreenSAT),
            (f.ValueLabel22, f.GreenIL, f.YellowIL, f.RedIL),
            (f.ValueLabel23, f.RedSG, f.YellowSG, f.GreenSG),
            (f.ValueLabel24, f.GreenCTF, f.YellowCTF, f.RedCTF),
            (f.ValueLabel25, f.GreenPDO, f.PdoYellowLight, f.PdoRedLight),
            (f.ValueLabel26, f.BurGreenLight, f.BurYellowLight, f.BurRedLight),
            (f.ValueLabel27, f.g_STR, f.y_STR, f.r_STR),
            (f.ValueLabel28, f.SdGreenLight, f.SdYellowLight, f.SdRedLight),
            (f.ValueLabel29, f.CoGreenLight, f.CoYellowLight, f.CoRedLight)}
    End Function

    Private Shared Sub AssertEveryScale(f As TrafficLightForm, value As String, high As Boolean)
        For Each scale In Scales(f)
            Assert.Equal(value, scale.Value.Text)
            ' When high is True, only the High light may be visible, and when it is False, only
            ' the Low light may be.
            Assert.Equal({Not high, False, high}, {scale.Low.Visible, scale.Middle.Visible, scale.High.Visible})
        Next
        ' A count of 29 over the whole container also shows that no other shape was left visible.
        Assert.Equal(29, f.ShapeContainer1.Shapes.Where(Function(light) light.Visible).Count())
    End Sub

    <Fact>
    Public Sub QuestionnaireButtonOpensResultsWithEveryLightHidden()
        Answer("3")
        For number = 1 To 75
            ' Tab indexes must rise from box 1 to box 76, so tabbing walks the items in order.
            Assert.True(Forms.Form2.Controls("TextBox" & number).TabIndex < Forms.Form2.Controls("TextBox" & (number + 1)).TabIndex)
        Next
        Forms.TrafficLightForm = Nothing
        Forms.Form2.Button1.PerformClick()

        Assert.True(Forms.TrafficLightForm.Visible)
        Assert.All(Forms.TrafficLightForm.ShapeContainer1.Shapes, Sub(light) Assert.False(light.Visible))
        ' Before CALCULAR is pressed, each value label still shows its designer text.
        Assert.All(Scales(Forms.TrafficLightForm), Sub(scale) Assert.Equal(".", scale.Value.Text))
    End Sub

    <Theory>
    <InlineData("5", True)>
    <InlineData("1", False)>
    Public Sub CalcularLightsEachScaleInItsDirection(value As String, high As Boolean)
        ' "5" lies above 3.664 and "1" below 2.333, so each scale lands in its High or its Low
        ' band.
        Answer(value)
        AssertEveryScale(Calculate(), value, high)
    End Sub

    <Fact>
    Public Sub CalcularAgainHidesTheEarlierLights()
        Answer("1")
        Dim results = Calculate()
        Answer("5")
        ' The same window is scored again; without the hiding loop, the Low lights from the first
        ' pass would stay on and the count would exceed 29.
        results.Button1.PerformClick()
        AssertEveryScale(results, "5", True)
    End Sub

    ' An empty box counts as 0, in the first boxes and in those from 5 on, and every scale is scored.
    <Theory>
    <InlineData(1, 1)>
    <InlineData(3, 5)>
    Public Sub EmptyBoxCountsAsZero(scaleNumber As Integer, box As Integer)
        ' Box 1 is EQ's first item and box 5 is EC's, so the answers 0, 3 and 3 give a mean of 2,
        ' which is in the low band.
        Answer("3", box, {""})
        Dim results = Calculate()
        Dim scale = Scales(results)(scaleNumber - 1)
        Assert.Equal("2", scale.Value.Text)
        Assert.True(scale.Low.Visible)
        Assert.Equal(29, results.ShapeContainer1.Shapes.Where(Function(light) light.Visible).Count())
    End Sub

    ' The band edges that the comments of Button1_Click give, on EQ (scale 1) and IT (scale 5).
    <Theory>
    <InlineData(1, 1, "2 2 3", 7 / 3, "YellowEqBox")>
    <InlineData(1, 1, "4 4 3", 11 / 3, "RedEqBox")>
    <InlineData(5, 9, "2 2 2 3", 2.25, "RedItBox")>
    Public Sub BandEdges(scaleNumber As Integer, first As Integer, answers As String, mean As Double, light As String)
        Answer("3", first, answers.Split(" "c))
        Dim scale = Scales(Calculate())(scaleNumber - 1)
        Assert.Equal(mean, CDbl(scale.Value.Text), 5)
        ' Exactly one of the scale's three lights is visible, and it is the one named here.
        Assert.Equal({light}, {scale.Low, scale.Middle, scale.High}.Where(Function(s) s.Visible).Select(Function(s) s.Name))
    End Sub

    <Fact>
    Public Sub SairClosesOnlyTheResults()
        Answer("3")
        Dim results = Calculate()
        results.Button2.PerformClick()

        ' Closing a form that was opened with Show disposes it.
        Assert.True(results.IsDisposed)
        Assert.True(Forms.Form2.Visible)
        Forms.Form2.Button1.PerformClick()
        ' Because the disposed instance is replaced, Form2's button opens a new results window.
        Assert.NotSame(results, Forms.TrafficLightForm)
        Assert.True(Forms.TrafficLightForm.Visible)
    End Sub
End Class
