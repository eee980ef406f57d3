' Stand-in for DevExpress.XtraReports.Parameters (DevExpress WinForms suite): report parameters, whose values the
' report's controls show through their bindings.

Namespace DevExpress.XtraReports.Parameters

    Public Class Parameter
        Inherits Component

        Private _value As Object
        Private _type As Type = GetType(String)

        Public Property Name As String = ""
        Public Property Description As String = ""
        Public Property Visible As Boolean = True
        Public Property MultiValue As Boolean
        Public Property AllowNull As Boolean

        Public Property Type As Type
            Get
                Return _type
            End Get
            Set(value As Type)
                _type = If(value, GetType(String))
            End Set
        End Property

        Public Property Value As Object
            Get
                If _value Is Nothing AndAlso _type Is GetType(String) Then Return ""
                Return _value
            End Get
            Set(value As Object)
                _value = value
            End Set
        End Property

        ''' <summary>The value as text, as the designer writes it; read back in the parameter's Type.</summary>
        Public Property ValueInfo As String
            Get
                Return If(_value Is Nothing, "", Convert.ToString(_value, Globalization.CultureInfo.InvariantCulture))
            End Get
            Set(value As String)
                Try
                    _value = Convert.ChangeType(value, _type, Globalization.CultureInfo.InvariantCulture)
                Catch ex As Exception
                    _value = value
                End Try
            End Set
        End Property
    End Class

    Public Class ParameterCollection
        Inherits System.Collections.ObjectModel.Collection(Of Parameter)

        Public Sub AddRange(parameters As Parameter())
            For Each p In parameters
                Add(p)
            Next
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As Parameter
            Get
                Return Me.FirstOrDefault(Function(p) String.Equals(p.Name, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class
End Namespace
