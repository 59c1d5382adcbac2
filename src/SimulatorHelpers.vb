''' <summary>
''' What the wizard needs to know of the machine that runs the simulator.
''' </summary>
Public Module SimulatorHelpers

    ''' <summary>
    ''' Read when the wizard is created.
    ''' </summary>
    Public Class SimulatorState
        ''' <summary>
        ''' Height of the primary screen's working area, the display that the simulator and this wizard share.
        ''' </summary>
        Public intWorkingAreaHeight As Integer = Screen.PrimaryScreen.WorkingArea.Height
    End Class

    ''' <summary>
    ''' The wizard's designed client height, or less when the whole window, frame included, would not fit the working area.
    ''' </summary>
    Public Function GetWizardPanelHeight(ByVal state As SimulatorState) As Integer
        Const intDesignedHeight As Integer = 420
        Dim intFrameHeight As Integer = SystemInformation.CaptionHeight + 2 * SystemInformation.FrameBorderSize.Height
        Return Math.Min(intDesignedHeight, state.intWorkingAreaHeight - intFrameHeight)
    End Function

End Module
