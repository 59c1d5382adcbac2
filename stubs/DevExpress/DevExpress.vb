' Stand-in for the DevExpress WinForms controls that AppSetup uses, which no registry here serves:
' plain Windows Forms controls, and a WizardControl that shows one page at a time with Back and Next.

Namespace DevExpress.XtraEditors
    Public Class XtraForm
        Inherits Form
    End Class

    Public Class LabelControl
        Inherits Label
    End Class

    Public Class SimpleButton
        Inherits Button

        Public Sub New()
            AutoSize = True
        End Sub
    End Class

    Public Class PictureEdit
        Inherits PictureBox
    End Class
End Namespace

Namespace DevExpress.LookAndFeel
    Public Class DefaultLookAndFeel
        Inherits Component
    End Class
End Namespace

Namespace DevExpress.XtraSplashScreen
    Public Class SplashScreenManager
        Inherits Component
    End Class
End Namespace

Namespace DevExpress.XtraWizard
    ''' <summary>
    ''' Lays its controls out from top to bottom.
    ''' </summary>
    Public Class WizardPage
        Inherits FlowLayoutPanel

        Public Sub New()
            FlowDirection = FlowDirection.TopDown
        End Sub
    End Class

    Public Class WelcomeWizardPage
        Inherits WizardPage
    End Class

    Public Class CompletionWizardPage
        Inherits WizardPage
    End Class

    ''' <summary>
    ''' Shows the pages added to its Controls one at a time, in the order they were added.
    ''' </summary>
    Public Class WizardControl
        Inherits Panel

        Private ReadOnly pages As New List(Of WizardPage)
        Private ReadOnly buttonPanel As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .FlowDirection = FlowDirection.RightToLeft, .AutoSize = True}
        Private WithEvents nextButton As New Button With {.Text = "Next >"}
        Private WithEvents backButton As New Button With {.Text = "< Back"}
        Private current As Integer

        Public Sub New()
            buttonPanel.Controls.AddRange(New Control() {nextButton, backButton})
            Controls.Add(buttonPanel)
        End Sub

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If TypeOf e.Control Is WizardPage Then
                e.Control.Dock = DockStyle.Fill
                pages.Add(e.Control)
                ' The button panel docks first, so the page fills what is left.
                buttonPanel.SendToBack()
                ShowPage(current)
            End If
        End Sub

        Private Sub ShowPage(index As Integer)
            current = index
            For i As Integer = 0 To pages.Count - 1
                pages(i).Visible = (i = index)
            Next
            backButton.Enabled = index > 0
            nextButton.Text = If(index = pages.Count - 1, "Finish", "Next >")
        End Sub

        Private Sub nextButton_Click(sender As Object, e As EventArgs) Handles nextButton.Click
            If current = pages.Count - 1 Then
                FindForm().Close()
            Else
                ShowPage(current + 1)
            End If
        End Sub

        Private Sub backButton_Click(sender As Object, e As EventArgs) Handles backButton.Click
            ShowPage(current - 1)
        End Sub
    End Class
End Namespace
