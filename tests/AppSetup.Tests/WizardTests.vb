''' <summary>
''' Checks that GForm2 builds six wizard pages, sizes its client area with GetWizardPanelHeight, and
''' writes the application version into all six labels, and that the height helper holds at the
''' designed height on tall screens but follows the working area on short ones.
''' </summary>
Public Class WizardTests

    <Fact>
    Public Sub FormBuildsSixPagesAtThePanelHeightWithTheVersion()
        Using form As New GForm2()
            Assert.Equal(6, form.WizardControl1.Controls.OfType(Of DevExpress.XtraWizard.WizardPage)().Count())
            Assert.Equal(GetWizardPanelHeight(New SimulatorState()), form.ClientSize.Height)
            For Each label In {form.LabelVersion1, form.LabelVersion2, form.LabelVersion3, form.LabelVersion4, form.LabelVersion5, form.LabelVersion6}
                Assert.Equal(My.Application.Info.Version.ToString(), label.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub PanelHeightIsTheDesignedOneUnlessTheScreenIsTooShort()
        Dim tall As New SimulatorState With {.intWorkingAreaHeight = 5000}
        Dim taller As New SimulatorState With {.intWorkingAreaHeight = 6000}
        ' Both heights are far above the designed 420 plus the frame, so Math.Min returns 420 for
        ' each.
        Assert.Equal(GetWizardPanelHeight(tall), GetWizardPanelHeight(taller))

        ' On a short screen the frame's room comes off the working area.
        Dim short1 As New SimulatorState With {.intWorkingAreaHeight = 200}
        Dim short2 As New SimulatorState With {.intWorkingAreaHeight = 300}
        Assert.InRange(GetWizardPanelHeight(short1), 1, 199)
        ' Below the cap the result is the working area minus the frame, so 100 more working area
        ' gives exactly 100 more height.
        Assert.Equal(GetWizardPanelHeight(short1) + 100, GetWizardPanelHeight(short2))
        Assert.True(GetWizardPanelHeight(short2) < GetWizardPanelHeight(tall))
    End Sub

End Class
