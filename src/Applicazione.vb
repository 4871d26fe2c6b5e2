''' <summary>
''' A Windows Forms form that exposes the program and vendor identity strings, a license flag, two
''' empty update addresses, highlight images and a small logo as public fields for other code to
''' read; its constructor only runs the designer setup.
''' </summary>
Public Class Applicazione
    Inherits System.Windows.Forms.Form
    Public versione As String = "Quatero"
    Public nome_applicazione As String = "Cosmos"
    Public nome_produttore As String = "Quatero"
    Public indirizzo_produttore As String = "Via Esempio 1 00000 Esempiopoli (XX)"
    Public web_produttore As String = "www.quatero.example"
    Public mail_produttore As String = "info@quatero.example"
    Public telefono As String = "+39 000 0000001"
    Public fax As String = "+39 000 0000002"
    Public licenza As String = "FULL"
    ''' <summary>
    ''' Both update addresses start empty, and nothing in this class fills them.
    ''' </summary>
    Public web_update As String = ""
    Public web_diagram_update As String = ""

    ''' <summary>
    ''' Each image field is read from project resources for every new form instance, before
    ''' InitializeComponent runs.
    ''' </summary>
    Public highligt_ecu As System.Drawing.Image = My.Resources.A4_highligt_ecu
    Public highligt_int As System.Drawing.Image = My.Resources.A4_highligt_int
    Public highligt_petrol As System.Drawing.Image = My.Resources.A4_highligt_petrol
    Public highligt_rail As System.Drawing.Image = My.Resources.A4_highligt_rail
    Public highligt_reduc As System.Drawing.Image = My.Resources.A4_highligt_reduc
    Public highligt_sl As System.Drawing.Image = My.Resources.A4_highligt_sl
    Public highligt As System.Drawing.Image = My.Resources.A4_highligt

    Public micrologo As System.Drawing.Image = My.Resources.MicroLogo

    Public Sub New()
        ' Visual Basic runs the field initializers right after this base call.
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Empty handler, so loading adds nothing beyond the designer setup.
    ''' </summary>
    Private Sub Applicazione_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
