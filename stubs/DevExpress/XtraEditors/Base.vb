' Stand-in for DevExpress.XtraEditors (DevExpress WinForms suite): the forms and the base of every editor.

Namespace DevExpress.XtraEditors

    Public Class XtraForm
        Inherits Form
    End Class

    Public Class XtraUserControl
        Inherits UserControl
    End Class

    ''' <summary>Base of the editors: holds an EditValue and the settings (Properties) it is made with.</summary>
    Public Class BaseEdit
        Inherits Control

        Private _editValue As Object
        Private ReadOnly _properties As Repository.RepositoryItem

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            _properties = CreateRepositoryItem()
        End Sub

        Protected Overridable Function CreateRepositoryItem() As Repository.RepositoryItem
            Return New Repository.RepositoryItem()
        End Function

        Public ReadOnly Property Properties As Repository.RepositoryItem
            Get
                Return _properties
            End Get
        End Property

        Public Overridable Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                If Object.Equals(_editValue, value) Then Return
                _editValue = value
                OnEditValueChanged(EventArgs.Empty)
            End Set
        End Property

        Protected Overridable Sub OnEditValueChanged(e As EventArgs)
            RaiseEvent EditValueChanged(Me, e)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>The settings of an editor, shared by a standalone editor and by grid cells (ColumnEdit).</summary>
    Public Class RepositoryItem
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Public Property Name As String = ""
        Public Property [ReadOnly] As Boolean
        Public Property AutoHeight As Boolean = True
        Public Property Tag As Object
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property DisplayFormat As New DevExpress.Utils.FormatInfo
        Public ReadOnly Property EditFormat As New DevExpress.Utils.FormatInfo

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        ''' <summary>The editor that these settings make (used by grid cells and bar edit items).</summary>
        Public Overridable Function CreateEditor() As BaseEdit
            Return New BaseEdit()
        End Function
    End Class
End Namespace
