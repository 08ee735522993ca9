' Stand-in for Syncfusion's Tools controls (Syncfusion.Windows.Forms.Tools), which are not available
' here: StatusStripButton, SplitButton and its toolstripitem, on plain Windows Forms.
Imports System.Windows.Forms

Namespace Syncfusion.Windows.Forms.Tools

    ''' <summary>A button shown in a StatusStrip.</summary>
    Public Class StatusStripButton
        Inherits ToolStripButton
    End Class

    ''' <summary>An item of a SplitButton's drop-down list.</summary>
    Public Class toolstripitem
        Inherits ToolStripMenuItem
    End Class

    ''' <summary>A button that opens the list of its DropDownItems when clicked.</summary>
    Public Class SplitButton
        Inherits Button

        Private ReadOnly menu As New ContextMenuStrip

        Public ReadOnly Property DropDownItems As ToolStripItemCollection
            Get
                Return menu.Items
            End Get
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            menu.Show(Me, 0, Height)
        End Sub
    End Class

End Namespace
