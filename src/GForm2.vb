<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class GForm2
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Order matters here: InitializeComponent sets ClientSize to (520, intWizardPanelHeight), so
    ''' if that call ran before the assignment above, the field would still hold its default 0 and
    ''' the form would open with no client height. InitializeForm comes last because only then do
    ''' the pages and buttons exist.
    ''' </summary>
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
            ' Child controls such as WizardControl1 and its pages sit in the form's Controls
            ' collection, not in components, so the base Dispose call below releases them rather
            ' than this line.
            components.Dispose()
        End If

        ' The base class is called in both cases, so the form's own handles are released even when
        ' disposing is False.
        MyBase.Dispose(disposing)

    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.WizardControl1 = New DevExpress.XtraWizard.WizardControl()
        Me.WelcomeWizardPage = New DevExpress.XtraWizard.WelcomeWizardPage()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelVersion1 = New DevExpress.XtraEditors.LabelControl()
        Me.WizardPage1 = New DevExpress.XtraWizard.WizardPage()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelFSXPath = New DevExpress.XtraEditors.LabelControl()
        Me.ButtonFSXPath = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelVersion2 = New DevExpress.XtraEditors.LabelControl()
        Me.WizardPage2 = New DevExpress.XtraWizard.WizardPage()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.ButtonMakeRwys = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelFSUIPCVersion = New DevExpress.XtraEditors.LabelControl()
        Me.ButtonFSUIPCInstall = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelVersion3 = New DevExpress.XtraEditors.LabelControl()
        Me.WizardPage3 = New DevExpress.XtraWizard.WizardPage()
        Me.ButtonBuildDatabase = New DevExpress.XtraEditors.SimpleButton()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.PictureEdit2 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelVersion4 = New DevExpress.XtraEditors.LabelControl()
        Me.WizardPage5 = New DevExpress.XtraWizard.WizardPage()
        Me.LabelAirplanesfound = New DevExpress.XtraEditors.LabelControl()
        Me.ButtonPrepareAirplanes = New DevExpress.XtraEditors.SimpleButton()
        Me.ButtonRevertAirplanes = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelAirplanesProblems = New DevExpress.XtraEditors.LabelControl()
        Me.ListBoxAirplanesProblems = New System.Windows.Forms.ListBox()
        Me.LabelVersion5 = New DevExpress.XtraEditors.LabelControl()
        Me.CompletionWizardPage1 = New DevExpress.XtraWizard.CompletionWizardPage()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelVersion6 = New DevExpress.XtraEditors.LabelControl()
        Me.WizardControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'WizardControl1
        '
        Me.WizardControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.WelcomeWizardPage, Me.WizardPage1, Me.WizardPage2, Me.WizardPage3, Me.WizardPage5, Me.CompletionWizardPage1})
        Me.WizardControl1.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'WelcomeWizardPage
        '
        Me.WelcomeWizardPage.Controls.AddRange(New System.Windows.Forms.Control() {Me.PictureEdit1, Me.LabelVersion1})
        '
        'WizardPage1
        '
        Me.WizardPage1.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelControl1, Me.LabelFSXPath, Me.ButtonFSXPath, Me.LabelVersion2})
        Me.ButtonFSXPath.Text = "FSX path"
        '
        'WizardPage2
        '
        Me.WizardPage2.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelControl2, Me.ButtonMakeRwys, Me.LabelControl3, Me.LabelFSUIPCVersion, Me.ButtonFSUIPCInstall, Me.LabelVersion3})
        Me.ButtonMakeRwys.Text = "Make runways"
        Me.ButtonFSUIPCInstall.Text = "Install FSUIPC"
        '
        'WizardPage3
        '
        Me.WizardPage3.Controls.AddRange(New System.Windows.Forms.Control() {Me.ButtonBuildDatabase, Me.ListBox2, Me.PictureEdit2, Me.LabelVersion4})
        Me.ButtonBuildDatabase.Text = "Build database"
        '
        'WizardPage5
        '
        Me.WizardPage5.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelAirplanesfound, Me.ButtonPrepareAirplanes, Me.ButtonRevertAirplanes, Me.LabelAirplanesProblems, Me.ListBoxAirplanesProblems, Me.LabelVersion5})
        Me.ButtonPrepareAirplanes.Text = "Prepare airplanes"
        Me.ButtonRevertAirplanes.Text = "Revert airplanes"
        '
        'CompletionWizardPage1
        '
        Me.CompletionWizardPage1.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelControl7, Me.LabelControl8, Me.LabelControl9, Me.LabelControl10, Me.LabelControl11, Me.LabelVersion6})
        '
        'GForm2
        '
        Me.ClientSize = New System.Drawing.Size(520, Me.intWizardPanelHeight)
        Me.Controls.Add(Me.WizardControl1)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WizardControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    ''' <summary>
    ''' Holds the six pages in this order: WelcomeWizardPage, WizardPage1, WizardPage2, WizardPage3,
    ''' WizardPage5, CompletionWizardPage1. With Dock set to Fill, it takes the whole client area,
    ''' for example 520 wide by whatever height the constructor computed.
    ''' </summary>
    Friend WithEvents WizardControl1 As DevExpress.XtraWizard.WizardControl
    Friend WithEvents WelcomeWizardPage As DevExpress.XtraWizard.WelcomeWizardPage
    Friend WithEvents WizardPage1 As DevExpress.XtraWizard.WizardPage
    Friend WithEvents CompletionWizardPage1 As DevExpress.XtraWizard.CompletionWizardPage
    ''' <summary>
    ''' LabelFSXPath and ButtonFSXPath sit on WizardPage1 with LabelControl1. WithEvents lets
    ''' Handles clauses in the other part of this partial class bind to their events.
    ''' </summary>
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
    ''' <summary>
    ''' The "Build database" button shares WizardPage3 with ListBox2 and PictureEdit2.
    ''' </summary>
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
    ''' <summary>
    ''' The prepare and revert buttons, both labels and ListBoxAirplanesProblems all sit on
    ''' WizardPage5, the fifth page shown.
    ''' </summary>
    Friend WithEvents ButtonPrepareAirplanes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelAirplanesProblems As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ListBoxAirplanesProblems As System.Windows.Forms.ListBox
    Friend WithEvents LabelAirplanesfound As DevExpress.XtraEditors.LabelControl
    Friend WithEvents WizardPage2 As DevExpress.XtraWizard.WizardPage
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' The "Make runways" and "Install FSUIPC" buttons sit together on WizardPage2, alongside
    ''' LabelFSUIPCVersion.
    ''' </summary>
    Friend WithEvents ButtonMakeRwys As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelFSUIPCVersion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ButtonFSUIPCInstall As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Each page carries exactly one version label: LabelVersion1 on the welcome page, 2 on
    ''' WizardPage1, 3 on WizardPage2, 4 on WizardPage3, 5 on WizardPage5 and 6 on the completion
    ''' page. The declaration order here does not follow that mapping.
    ''' </summary>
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
