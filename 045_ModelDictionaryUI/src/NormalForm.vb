' Declares the control fields of a designer-generated form that inherits
' ProcItemForm.ProcItemForm: one context menu, thirty-six menu items and one image button. Each is
' declared WithEvents, so any other part of this partial class can attach event handlers to them
' with Handles clauses. The fields are Friend, so other code in the same assembly can reach them
' too.
Imports FZ_CustomControl
Imports FZ_FormBase
Imports FZ_FormBase.FZ_Define
Imports FZ_FormBase.COMMON_Define
Imports FZ_FormBase.ASMCollection
Imports FZ_FormBase.DictData
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    ''' <summary>
    ''' The IContainer is a holder for components added to it, and disposing it disposes each of
    ''' them.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' This is the older ContextMenu/MenuItem API, not ContextMenuStrip, so the items below must be
    ''' MenuItem and not ToolStripMenuItem.
    ''' </summary>
    Friend WithEvents menuIndex As System.Windows.Forms.ContextMenu
    ''' <summary>
    ''' The items are numbered rather than named for their command, so before renaming or reordering
    ''' one, search for any Handles clause or code that refers to it.
    ''' </summary>
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem12 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem13 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem14 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem15 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem16 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem17 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem18 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem19 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem20 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem21 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem22 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem23 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem24 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem25 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem26 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem27 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem28 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem29 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem30 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem31 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem32 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem33 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem34 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem35 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem36 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' ImageButton comes from the FZ_CustomControl assembly imported at the top of the file.
    ''' </summary>
    Friend WithEvents btnClearModel As FZ_CustomControl.ImageButton

#Region "Member"

#End Region

End Class
