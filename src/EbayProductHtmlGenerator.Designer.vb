<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EbayProductHtmlGenerator
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.suggestionGc = New DevExpress.XtraGrid.GridControl()
        Me.suggestionGv = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.sortCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.productIdCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.titleCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.priceCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.imgCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.linkCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.generateBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.copyBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.clearBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.htmlTxt = New DevExpress.XtraEditors.MemoEdit()
        CType(Me.suggestionGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.suggestionGv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.htmlTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'suggestionGc
        '
        Me.suggestionGc.MainView = Me.suggestionGv
        Me.suggestionGc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.suggestionGc.Location = New System.Drawing.Point(12, 12)
        Me.suggestionGc.Size = New System.Drawing.Size(776, 260)
        Me.suggestionGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.suggestionGv})
        Me.suggestionGc.Name = "suggestionGc"
        '
        'suggestionGv
        '
        Me.suggestionGv.GridControl = Me.suggestionGc
        Me.suggestionGv.OptionsBehavior.Editable = True
        Me.suggestionGv.OptionsView.ShowGroupPanel = False
        Me.suggestionGv.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.sortCol, Me.productIdCol, Me.titleCol, Me.priceCol, Me.imgCol, Me.linkCol})
        Me.suggestionGv.Name = "suggestionGv"
        '
        'sortCol
        '
        Me.sortCol.Caption = "sort"
        Me.sortCol.FieldName = "sort"
        Me.sortCol.Name = "sortCol"
        Me.sortCol.Visible = True
        Me.sortCol.VisibleIndex = 0
        Me.sortCol.Width = 50
        '
        'productIdCol
        '
        Me.productIdCol.Caption = "item id"
        Me.productIdCol.FieldName = "productId"
        Me.productIdCol.Name = "productIdCol"
        Me.productIdCol.Visible = True
        Me.productIdCol.VisibleIndex = 1
        Me.productIdCol.Width = 110
        '
        'titleCol
        '
        Me.titleCol.Caption = "title"
        Me.titleCol.FieldName = "title"
        Me.titleCol.Name = "titleCol"
        Me.titleCol.Visible = True
        Me.titleCol.VisibleIndex = 2
        Me.titleCol.Width = 220
        '
        'priceCol
        '
        Me.priceCol.Caption = "price"
        Me.priceCol.FieldName = "price"
        Me.priceCol.Name = "priceCol"
        Me.priceCol.Visible = True
        Me.priceCol.VisibleIndex = 3
        Me.priceCol.Width = 60
        '
        'imgCol
        '
        Me.imgCol.Caption = "image"
        Me.imgCol.FieldName = "imgeURL"
        Me.imgCol.Name = "imgCol"
        Me.imgCol.Visible = True
        Me.imgCol.VisibleIndex = 4
        Me.imgCol.Width = 150
        '
        'linkCol
        '
        Me.linkCol.Caption = "link"
        Me.linkCol.FieldName = "link"
        Me.linkCol.Name = "linkCol"
        Me.linkCol.Visible = True
        Me.linkCol.VisibleIndex = 5
        Me.linkCol.Width = 150
        '
        'generateBtn
        '
        Me.generateBtn.Location = New System.Drawing.Point(12, 280)
        Me.generateBtn.Size = New System.Drawing.Size(110, 30)
        Me.generateBtn.Text = "Generate Html"
        Me.generateBtn.Name = "generateBtn"
        '
        'copyBtn
        '
        Me.copyBtn.Location = New System.Drawing.Point(132, 280)
        Me.copyBtn.Size = New System.Drawing.Size(90, 30)
        Me.copyBtn.Text = "Copy"
        Me.copyBtn.Name = "copyBtn"
        '
        'clearBtn
        '
        Me.clearBtn.Location = New System.Drawing.Point(232, 280)
        Me.clearBtn.Size = New System.Drawing.Size(90, 30)
        Me.clearBtn.Text = "Clear"
        Me.clearBtn.Name = "clearBtn"
        '
        'htmlTxt
        '
        Me.htmlTxt.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.htmlTxt.Location = New System.Drawing.Point(12, 318)
        Me.htmlTxt.Size = New System.Drawing.Size(776, 220)
        Me.htmlTxt.Name = "htmlTxt"
        '
        'EbayProductHtmlGenerator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 550)
        Me.Text = "HtmlGenerator"
        Me.Controls.Add(Me.htmlTxt)
        Me.Controls.Add(Me.clearBtn)
        Me.Controls.Add(Me.copyBtn)
        Me.Controls.Add(Me.generateBtn)
        Me.Controls.Add(Me.suggestionGc)
        Me.Name = "EbayProductHtmlGenerator"
        Me.Text = "HtmlGenerator"
        CType(Me.suggestionGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.suggestionGv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.htmlTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents suggestionGc As DevExpress.XtraGrid.GridControl
    Friend WithEvents suggestionGv As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents sortCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents productIdCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents titleCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents priceCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents imgCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents linkCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents generateBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents copyBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents clearBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents htmlTxt As DevExpress.XtraEditors.MemoEdit
End Class
