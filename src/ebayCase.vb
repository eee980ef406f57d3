' Declares the controls of a DevExpress form that shows case details, plus one field for the
' current case identifier; because they are declared WithEvents, handler methods on this class can
' bind to them through Handles clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ebayCase
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Friend WithEvents rAmountTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents actorTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents appealCommentTxt As System.Windows.Forms.RichTextBox
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents caseStatusTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Reassigning any of these WithEvents button fields moves their Handles-bound handlers to the
    ''' new instance.
    ''' </summary>
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' Typed as Object, so it accepts any value and member calls on it are late-bound.
    ''' </summary>
    Private currentCaseId As Object
End Class
