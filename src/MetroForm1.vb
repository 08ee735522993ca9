Imports Syncfusion.WinForms.Controls

''' <summary>
''' Styling runs in this constructor, so a derived screen's own InitializeComponent runs afterwards
''' and can override any of these values.
''' </summary>
Public Class MetroForm1
    Inherits SfForm

    ''' <summary>
    ''' Inicializa una nueva instancia de la clase <see cref="MetroForm1"/> .
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        Style.TitleBar.Height = 26
        'Titulo Blanco
        Style.TitleBar.BackColor = Color.White
        Style.TitleBar.IconBackColor = Color.FromArgb(15, 161, 212)
        'Fondo Blanco
        Me.BackColor = Color.White
        'Letra obscura
        Style.TitleBar.ForeColor = ColorTranslator.FromHtml("#343434")
        'iconos de cerrado y demas grises
        Style.TitleBar.CloseButtonForeColor = Color.DarkGray
        Style.TitleBar.MaximizeButtonForeColor = Color.DarkGray
        Style.TitleBar.MinimizeButtonForeColor = Color.DarkGray
        Style.TitleBar.HelpButtonForeColor = Color.DarkGray
        'alineación
        Style.TitleBar.IconHorizontalAlignment = HorizontalAlignment.Left
        'cambiar fuente
        Font = New Font("Microsoft Sans Serif", 11, FontStyle.Regular, GraphicsUnit.Point, 0)
        ' Font must be assigned just above first; otherwise the title bar would take the form's
        ' previous font.
        Style.TitleBar.Font = Font
        Style.TitleBar.TextHorizontalAlignment = HorizontalAlignment.Center
        Style.TitleBar.TextVerticalAlignment = Windows.Forms.VisualStyles.VerticalAlignment.Center
    End Sub

End Class
