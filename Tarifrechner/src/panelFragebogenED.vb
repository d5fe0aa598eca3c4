' Declares the designer-managed parts of a Windows Forms user control (a combo box, labels,
' picture boxes, a DevExpress tooltip controller and an error provider), along with three private
' state fields and a ClassMouseWheel event that the partial class can raise.
Option Explicit On

Imports System.ComponentModel
Imports GdPicture
Imports DevExpress.XtraEditors


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class panelFragebogenED
    Inherits System.Windows.Forms.UserControl

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets methods in the partial class handle this control's events through Handles
    ''' clauses, and the same holds for each control declared below.
    ''' </summary>
    Friend WithEvents txtFB_FrageB1_1 As genComboBox
    Friend WithEvents lblEMAnichtvorhanden As genLabel
    Friend WithEvents lblEMA_A As genLabel
    Friend WithEvents GenLabel6 As genLabel
    Friend WithEvents GenLabel5 As genLabel
    Friend WithEvents GenLabel4 As genLabel
    Friend WithEvents GenLabel3 As genLabel
    Friend WithEvents GenLabel2 As genLabel
    Friend WithEvents GenLabel1 As genLabel
    Friend WithEvents sufVertragsbeginn As genLabel
    Friend WithEvents objToolTipController As DevExpress.Utils.ToolTipController
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents info01Versicherungsumfang As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' An ErrorProvider shows an error icon beside any control given a non-empty error text, and
    ''' removes it when that text is set back to empty.
    ''' </summary>
    Friend WithEvents objErrorProvider As System.Windows.Forms.ErrorProvider

#Region "Variablen"

    Private mbEMA As Boolean
    Private mnVSU As Double
    Private miSK As Short

#End Region

    ''' <summary>
    ''' Hier können weitere Klassen eingaben reigstriert werden, die das MouseWheel-Ereignis abfangen sollen
    ''' </summary>
    Public Event ClassMouseWheel As ClassMouseWheelEventHandler

End Class
