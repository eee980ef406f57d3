<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uploadeBayTrackingNumber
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uploadeBayTrackingNumber))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.oIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.TrackingNumberTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.carrierList = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.oIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackingNumberTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.carrierList.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(76, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 13)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "oId:"
        '
        'oIdTxt
        '
        Me.oIdTxt.Location = New System.Drawing.Point(120, 63)
        Me.oIdTxt.Name = "oIdTxt"
        Me.oIdTxt.Properties.Mask.EditMask = "d"
        Me.oIdTxt.Size = New System.Drawing.Size(197, 20)
        Me.oIdTxt.TabIndex = 32
        '
        'TrackingNumberTxt
        '
        Me.TrackingNumberTxt.Location = New System.Drawing.Point(120, 129)
        Me.TrackingNumberTxt.Name = "TrackingNumberTxt"
        Me.TrackingNumberTxt.Properties.Mask.EditMask = "d"
        Me.TrackingNumberTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TrackingNumberTxt.Size = New System.Drawing.Size(197, 20)
        Me.TrackingNumberTxt.TabIndex = 34
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(28, 132)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 13)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "trackingNumber:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(61, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 13)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "carrier:"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Image = CType(resources.GetObject("SimpleButton1.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(171, 178)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(98, 31)
        Me.SimpleButton1.TabIndex = 37
        Me.SimpleButton1.Text = "upload"
        '
        'carrierList
        '
        Me.carrierList.Location = New System.Drawing.Point(120, 93)
        Me.carrierList.Name = "carrierList"
        Me.carrierList.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.carrierList.Properties.Items.AddRange(New Object() {"USPS", "FEDEX"})
        Me.carrierList.Size = New System.Drawing.Size(197, 20)
        Me.carrierList.TabIndex = 38
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(192, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 13)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "Format:5685,6584,6584"
        '
        'uploadeBayTrackingNumber
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(387, 261)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.carrierList)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TrackingNumberTxt)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.oIdTxt)
        Me.Controls.Add(Me.Label2)
        Me.Name = "uploadeBayTrackingNumber"
        Me.Text = "uploadeBayTrackingNumber"
        CType(Me.oIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackingNumberTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.carrierList.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As Label
    Friend WithEvents oIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TrackingNumberTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents carrierList As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label1 As Label
End Class
