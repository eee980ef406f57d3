' Stand-in for DevExpress.Mvvm.DataAnnotations (DevExpress WinForms suite): the attribute that marks a POCO view model.

Namespace DevExpress.Mvvm.DataAnnotations

    ''' <summary>Marks a plain class as a view model that MVVMContext may create and bind.</summary>
    <AttributeUsage(AttributeTargets.Class, AllowMultiple:=False, Inherited:=True)>
    Public NotInheritable Class POCOViewModelAttribute
        Inherits Attribute

        Public Property ImplementIDataErrorInfo As Boolean
        Public Property ImplementINotifyPropertyChanging As Boolean
    End Class
End Namespace
