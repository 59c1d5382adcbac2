<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class GForm2
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()

        ' VB runs field initializers before the constructor body, so simState already exists here.
        ' No controls exist yet, so the height is computed before InitializeComponent builds the
        ' layout.
        Me.intWizardPanelHeight = SimulatorHelpers.GetWizardPanelHeight(simState)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        InitializeForm()

    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)

        ' Managed members are released only on an explicit Dispose, not from the finalizer path.
        ' The container can be Nothing when the designer created no components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If

        ' The base class is called in both cases, so the form's own handles are released even when
        ' disposing is False.
        MyBase.Dispose(disposing)

    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents WizardControl1 As DevExpress.XtraWizard.WizardControl
    Friend WithEvents WelcomeWizardPage As DevExpress.XtraWizard.WelcomeWizardPage
    Friend WithEvents WizardPage1 As DevExpress.XtraWizard.WizardPage
    Friend WithEvents CompletionWizardPage1 As DevExpress.XtraWizard.CompletionWizardPage
    Friend WithEvents LabelFSXPath As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ButtonFSXPath As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handlers can update these
    ''' controls directly.
    ''' </summary>
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents WizardPage3 As DevExpress.XtraWizard.WizardPage
    Friend WithEvents ButtonBuildDatabase As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents PictureEdit2 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents WizardPage5 As DevExpress.XtraWizard.WizardPage
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents DefaultLookAndFeel As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents ButtonRevertAirplanes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ButtonPrepareAirplanes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelAirplanesProblems As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ListBoxAirplanesProblems As System.Windows.Forms.ListBox
    Friend WithEvents LabelAirplanesfound As DevExpress.XtraEditors.LabelControl
    Friend WithEvents WizardPage2 As DevExpress.XtraWizard.WizardPage
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ButtonMakeRwys As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelFSUIPCVersion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ButtonFSUIPCInstall As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelVersion1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelVersion2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelVersion6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelVersion5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelVersion3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelVersion4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SplashScreenManager As DevExpress.XtraSplashScreen.SplashScreenManager
    Friend WithEvents SplashScreenManager1 As DevExpress.XtraSplashScreen.SplashScreenManager

    ''' <summary>
    ''' Created with the form, so the constructor can pass it on before InitializeComponent runs.
    ''' </summary>
    Dim simState As New SimulatorHelpers.SimulatorState
    ''' <summary>
    ''' Set once in the constructor, before the controls are created.
    ''' </summary>
    Dim intWizardPanelHeight As Integer

End Class
