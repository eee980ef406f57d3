' Stand-in for DevExpress.Utils.MVVM (DevExpress WinForms suite): MVVMContext, the component that joins a view to its view model.

Namespace DevExpress.Utils.MVVM

    ''' <summary>
    ''' Joins a form or user control (ContainerControl) to a view model of type ViewModelType, which it creates
    ''' on first use with the type's parameterless constructor.
    ''' </summary>
    Public Class MVVMContext
        Inherits Component
        Implements ISupportInitialize

        Private _viewModelType As Type
        Private _viewModel As Object

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        ''' <summary>The view (a form or user control) that this context serves.</summary>
        Public Property ContainerControl As ContainerControl

        Public Property ViewModelType As Type
            Get
                Return _viewModelType
            End Get
            Set(value As Type)
                If value IsNot _viewModelType Then _viewModel = Nothing
                _viewModelType = value
            End Set
        End Property

        ''' <summary>True while a designer hosts the component; at run time it is False.</summary>
        Public ReadOnly Property IsDesignMode As Boolean
            Get
                Return Site IsNot Nothing AndAlso Site.DesignMode
            End Get
        End Property

        ''' <summary>Sets the view model instance (its type becomes ViewModelType).</summary>
        Public Sub SetViewModel(viewModelType As Type, viewModel As Object)
            _viewModelType = viewModelType
            _viewModel = viewModel
        End Sub

        ''' <summary>The view model, made on first use from ViewModelType.</summary>
        Public Function GetViewModel(Of TViewModel)() As TViewModel
            Return CType(GetViewModelCore(GetType(TViewModel)), TViewModel)
        End Function

        Friend Function GetViewModelCore(wanted As Type) As Object
            If _viewModel Is Nothing OrElse Not wanted.IsInstanceOfType(_viewModel) Then
                If _viewModelType Is Nothing OrElse Not wanted.IsAssignableFrom(_viewModelType) Then _viewModelType = wanted
                _viewModel = Activator.CreateInstance(_viewModelType)
            End If
            Return _viewModel
        End Function

        ''' <summary>The typed API for the view model of type TViewModel (ViewModelType becomes it when unset).</summary>
        Public Function OfType(Of TViewModel As Class)() As MVVMContextFluentAPI(Of TViewModel)
            If _viewModelType Is Nothing Then _viewModelType = GetType(TViewModel)
            Return New MVVMContextFluentAPI(Of TViewModel)(Me)
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Typed access to an MVVMContext's view model.</summary>
    Public Class MVVMContextFluentAPI(Of TViewModel As Class)
        Private ReadOnly _context As MVVMContext

        Public Sub New(context As MVVMContext)
            _context = context
        End Sub

        Public ReadOnly Property ViewModel As TViewModel
            Get
                Return _context.GetViewModel(Of TViewModel)()
            End Get
        End Property
    End Class
End Namespace
