' Stand-in for Syncfusion's SfForm (Syncfusion.WinForms.Controls), which is not available here:
' a plain Windows Forms Form with the Style.TitleBar settings that MetroForm1 sets.
Imports System.Drawing
Imports System.Windows.Forms

Namespace Syncfusion.WinForms.Controls

    Public Class SfForm
        Inherits Form

        ''' <summary>
        ''' The title bar settings are only stored here; Syncfusion's SfForm draws its title bar
        ''' from them.
        ''' </summary>
        Public ReadOnly Property Style As New FormStyleInfo
    End Class

    Public Class FormStyleInfo
        Public ReadOnly Property TitleBar As New TitleBarStyleInfo
    End Class

    Public Class TitleBarStyleInfo
        Public Property Height As Integer
        Public Property BackColor As Color
        Public Property IconBackColor As Color
        Public Property ForeColor As Color
        Public Property CloseButtonForeColor As Color
        Public Property MaximizeButtonForeColor As Color
        Public Property MinimizeButtonForeColor As Color
        Public Property HelpButtonForeColor As Color
        Public Property IconHorizontalAlignment As HorizontalAlignment
        Public Property Font As Font
        Public Property TextHorizontalAlignment As HorizontalAlignment
        Public Property TextVerticalAlignment As VisualStyles.VerticalAlignment
    End Class

End Namespace
