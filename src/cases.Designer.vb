<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cases
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.casesGc = New DevExpress.XtraGrid.GridControl()
        Me.casesGv = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.typeCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.idCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.snCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.statusCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.timeCol = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.casesGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.casesGv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'casesGc
        '
        Me.casesGc.MainView = Me.casesGv
        Me.casesGc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.casesGc.Location = New System.Drawing.Point(0, 0)
        Me.casesGc.Size = New System.Drawing.Size(616, 149)
        Me.casesGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.casesGv})
        Me.casesGc.Name = "casesGc"
        '
        'casesGv
        '
        Me.casesGv.GridControl = Me.casesGc
        Me.casesGv.OptionsBehavior.Editable = False
        Me.casesGv.OptionsView.ShowGroupPanel = False
        Me.casesGv.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.typeCol, Me.idCol, Me.snCol, Me.statusCol, Me.timeCol})
        Me.casesGv.Name = "casesGv"
        '
        'typeCol
        '
        Me.typeCol.Caption = "type"
        Me.typeCol.FieldName = "type"
        Me.typeCol.Name = "typeCol"
        Me.typeCol.Visible = True
        Me.typeCol.VisibleIndex = 0
        Me.typeCol.Width = 110
        '
        'idCol
        '
        Me.idCol.Caption = "id"
        Me.idCol.FieldName = "id"
        Me.idCol.Name = "idCol"
        Me.idCol.Visible = True
        Me.idCol.VisibleIndex = 1
        Me.idCol.Width = 60
        '
        'snCol
        '
        Me.snCol.Caption = "Sn"
        Me.snCol.FieldName = "sn"
        Me.snCol.Name = "snCol"
        Me.snCol.Visible = True
        Me.snCol.VisibleIndex = 2
        Me.snCol.Width = 150
        '
        'statusCol
        '
        Me.statusCol.Caption = "status"
        Me.statusCol.FieldName = "status"
        Me.statusCol.Name = "statusCol"
        Me.statusCol.Visible = True
        Me.statusCol.VisibleIndex = 3
        Me.statusCol.Width = 140
        '
        'timeCol
        '
        Me.timeCol.Caption = "creationDate"
        Me.timeCol.FieldName = "creationDate"
        Me.timeCol.Name = "timeCol"
        Me.timeCol.Visible = True
        Me.timeCol.VisibleIndex = 4
        Me.timeCol.Width = 140
        '
        'cases
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Size = New System.Drawing.Size(616, 149)
        Me.Controls.Add(Me.casesGc)
        Me.Name = "cases"
        CType(Me.casesGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.casesGv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents casesGc As DevExpress.XtraGrid.GridControl
    Friend WithEvents casesGv As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents typeCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents idCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents snCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents statusCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents timeCol As DevExpress.XtraGrid.Columns.GridColumn
End Class
