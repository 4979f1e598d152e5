Imports System.Drawing

''' <summary>
''' The wizard's steps and the factors that the calculation step computes from typed input.
''' </summary>
Public Class WizardTests
    Inherits FormTest

    <Fact>
    Public Sub NextAndBackWalkTheFiveSteps()
        Dim form As frmPlugin = Open()
        AssertStep(form, 0)
        ' Each Next moves one tab page forward up to the last step, index 4; the Back loop then
        ' returns to step 0.
        For stepIndex As Integer = 1 To 4
            ClickNext(form, 1)
            AssertStep(form, stepIndex)
        Next
        For stepIndex As Integer = 3 To 0 Step -1
            form.btnBack.PerformClick()
            AssertStep(form, stepIndex)
        Next
    End Sub

    Private Shared Sub AssertStep(ByVal form As frmPlugin, ByVal stepIndex As Integer)
        ' Six labels but five steps: the sixth never matches stepIndex here, so it must stay gray
        ' in every check.
        Dim labels() As Label = {form.lblStep1, form.lblStep2, form.lblStep3, form.lblStep4, form.lblStep5, form.lblStep6}
        Assert.Same(form.tabStep.TabPages(stepIndex), form.tabStep.SelectedTab)
        For i As Integer = 0 To labels.Length - 1
            Assert.Equal(If(i = stepIndex, SystemColors.ControlText, Color.Gray), labels(i).ForeColor)
        Next
        ' Back is off on the first step, Next off on the last, and OK enabled only on the last.
        Assert.Equal(stepIndex > 0, form.btnBack.Enabled)
        Assert.Equal(stepIndex < 4, form.btnNext.Enabled)
        Assert.Equal(stepIndex = 4, form.btnOK.Enabled)
    End Sub

    <Fact>
    Public Sub D1FollowsTheLengthBandAndTheDiameter()
        Dim form As frmPlugin = Open()
        ClickNext(form, 3)
        ' Index 2 is the band used in PluginTests, where D = 1500 gives d1 = 1.27.
        form.cmbLength.SelectedIndex = 2
        TypeInto(form.numD, "1500")
        Assert.Equal(1.27D, form.numd1.Value)
        ' A diameter at a column's lower bound takes that column.
        TypeInto(form.numD, "1400")
        Assert.Equal(1.27D, form.numd1.Value)
        ' With no band selected d1 falls back to 1.
        form.cmbLength.SelectedIndex = -1
        Assert.Equal(1D, form.numd1.Value)
    End Sub

    <Theory>
    <InlineData(0, "1399", 1, 0.7, 0.99)>
    <InlineData(0, "1400", 1, 0.8, 0.68)>
    <InlineData(1, "1400", 1.7, 0.8, 1)>
    <InlineData(1, "1401", 1.47, 0.8, 1)>
    Public Sub GammaDeltaAndEpsilon2AtThe1400Boundary(ByVal method As Integer, ByVal d As String, ByVal gamma As Double, ByVal delta As Double, ByVal epsilon2 As Double)
        ' Method index 0 switches δ and ε2 between 1399 and 1400, so 1400 counts as the upper
        ' range; method index 1 keeps γ at 1.7 for 1400 and drops to 1.47 only at 1401.
        Dim form As frmPlugin = Open()
        ClickNext(form, 3)
        form.cmbConstructionMethod.SelectedIndex = method
        TypeInto(form.numD, d)
        Assert.Equal(CDec(gamma), form.numGamma.Value)
        Assert.Equal(CDec(delta), form.numDelta.Value)
        Assert.Equal(CDec(epsilon2), form.numEpsilon2.Value)
    End Sub

    <Fact>
    Public Sub QFollowsDLAndK()
        Dim form As frmPlugin = Open()
        ClickNext(form, 3)
        TypeInto(form.numD, "1000")
        ' Worked: 0.7854 × 1.0 × 20 = 15.708, and × 1.12 = 17.593, which rounds to 17.59; the
        ' typed D of 1000 enters the formula as 1.0.
        TypeInto(form.numL, "20")
        ' π / 4 × 1.0² × 20 × (1 + 0.12)
        Assert.Equal(17.59D, Math.Round(form.numQ.Value, 2))
    End Sub

End Class
