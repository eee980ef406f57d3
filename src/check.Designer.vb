<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class check
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(check))
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.periodTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.submitBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.nameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.idTxt = New DevExpress.XtraEditors.TextEdit()
        Me.refreshBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.printBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.printerNameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TopMarginTxt = New DevExpress.XtraEditors.TextEdit()
        Me.leftMarginTxt = New DevExpress.XtraEditors.TextEdit()
        Me.dateTxt = New DevExpress.XtraEditors.TextEdit()
        Me.amountTxt = New DevExpress.XtraEditors.TextEdit()
        CType(Me.periodTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.idTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.printerNameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopMarginTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.leftMarginTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.amountTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(1016, 114)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(27, 13)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Date:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(1012, 148)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(34, 13)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "Period:"
        '
        'periodTxt
        '
        Me.periodTxt.EditValue = "05/01/2020-05/15/2020"
        Me.periodTxt.Location = New System.Drawing.Point(1053, 145)
        Me.periodTxt.Name = "periodTxt"
        Me.periodTxt.Size = New System.Drawing.Size(170, 20)
        Me.periodTxt.TabIndex = 3
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(1009, 186)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(41, 13)
        Me.LabelControl3.TabIndex = 6
        Me.LabelControl3.Text = "Amount:"
        '
        'submitBtn
        '
        Me.submitBtn.Image = CType(resources.GetObject("submitBtn.Image"), System.Drawing.Image)
        Me.submitBtn.Location = New System.Drawing.Point(1053, 226)
        Me.submitBtn.Name = "submitBtn"
        Me.submitBtn.Size = New System.Drawing.Size(99, 37)
        Me.submitBtn.TabIndex = 7
        Me.submitBtn.Text = "submit"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(1012, 82)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl4.TabIndex = 9
        Me.LabelControl4.Text = "Name:"
        '
        'nameTxt
        '
        Me.nameTxt.EditValue = ""
        Me.nameTxt.Enabled = False
        Me.nameTxt.Location = New System.Drawing.Point(1053, 79)
        Me.nameTxt.Name = "nameTxt"
        Me.nameTxt.Size = New System.Drawing.Size(170, 20)
        Me.nameTxt.TabIndex = 8
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(1031, 51)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(12, 13)
        Me.LabelControl5.TabIndex = 11
        Me.LabelControl5.Text = "id:"
        '
        'idTxt
        '
        Me.idTxt.EditValue = ""
        Me.idTxt.Enabled = False
        Me.idTxt.Location = New System.Drawing.Point(1053, 48)
        Me.idTxt.Name = "idTxt"
        Me.idTxt.Size = New System.Drawing.Size(170, 20)
        Me.idTxt.TabIndex = 10
        '
        'refreshBtn
        '
        Me.refreshBtn.Image = CType(resources.GetObject("refreshBtn.Image"), System.Drawing.Image)
        Me.refreshBtn.Location = New System.Drawing.Point(12, 3)
        Me.refreshBtn.Name = "refreshBtn"
        Me.refreshBtn.Size = New System.Drawing.Size(92, 31)
        Me.refreshBtn.TabIndex = 12
        Me.refreshBtn.Text = "refresh"
        '
        'GridControl1
        '
        Me.GridControl1.Location = New System.Drawing.Point(12, 40)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(980, 563)
        Me.GridControl1.TabIndex = 13
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        '
        'printBtn
        '
        Me.printBtn.Image = CType(resources.GetObject("printBtn.Image"), System.Drawing.Image)
        Me.printBtn.Location = New System.Drawing.Point(394, 3)
        Me.printBtn.Name = "printBtn"
        Me.printBtn.Size = New System.Drawing.Size(92, 31)
        Me.printBtn.TabIndex = 14
        Me.printBtn.Text = "PRINT"
        '
        'printerNameTxt
        '
        Me.printerNameTxt.Location = New System.Drawing.Point(150, 9)
        Me.printerNameTxt.Name = "printerNameTxt"
        Me.printerNameTxt.Size = New System.Drawing.Size(238, 20)
        Me.printerNameTxt.TabIndex = 15
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(547, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 13)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Left:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(692, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 13)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "top:"
        '
        'TopMarginTxt
        '
        Me.TopMarginTxt.EditValue = "0"
        Me.TopMarginTxt.Location = New System.Drawing.Point(728, 9)
        Me.TopMarginTxt.Name = "TopMarginTxt"
        Me.TopMarginTxt.Properties.Mask.EditMask = "d"
        Me.TopMarginTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TopMarginTxt.Size = New System.Drawing.Size(84, 20)
        Me.TopMarginTxt.TabIndex = 18
        '
        'leftMarginTxt
        '
        Me.leftMarginTxt.EditValue = "0"
        Me.leftMarginTxt.Location = New System.Drawing.Point(583, 9)
        Me.leftMarginTxt.Name = "leftMarginTxt"
        Me.leftMarginTxt.Properties.Mask.EditMask = "d"
        Me.leftMarginTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.leftMarginTxt.Size = New System.Drawing.Size(84, 20)
        Me.leftMarginTxt.TabIndex = 20
        '
        'dateTxt
        '
        Me.dateTxt.Location = New System.Drawing.Point(1053, 112)
        Me.dateTxt.Name = "dateTxt"
        Me.dateTxt.Size = New System.Drawing.Size(170, 20)
        Me.dateTxt.TabIndex = 21
        '
        'amountTxt
        '
        Me.amountTxt.Location = New System.Drawing.Point(1056, 183)
        Me.amountTxt.Name = "amountTxt"
        Me.amountTxt.Properties.Mask.EditMask = "c"
        Me.amountTxt.Size = New System.Drawing.Size(167, 20)
        Me.amountTxt.TabIndex = 22
        '
        'check
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1256, 615)
        Me.Controls.Add(Me.amountTxt)
        Me.Controls.Add(Me.dateTxt)
        Me.Controls.Add(Me.leftMarginTxt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TopMarginTxt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.printerNameTxt)
        Me.Controls.Add(Me.printBtn)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.refreshBtn)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.idTxt)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.nameTxt)
        Me.Controls.Add(Me.submitBtn)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.periodTxt)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "check"
        Me.Text = "check"
        CType(Me.periodTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.idTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.printerNameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopMarginTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.leftMarginTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.amountTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents periodTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents submitBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents nameTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents idTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents refreshBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents printBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents printerNameTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents TopMarginTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents leftMarginTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents dateTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents amountTxt As DevExpress.XtraEditors.TextEdit
End Class
