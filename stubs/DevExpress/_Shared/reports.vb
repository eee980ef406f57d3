' Stand-in for DevExpress.Utils.PointFloat (DevExpress WinForms suite), placed here by the reports group: the
' location of a report control, in report units. The owner of DevExpress.Utils may take it over.

Namespace DevExpress.Utils

    Partial Public Structure PointFloat
        Public Property X As Single
        Public Property Y As Single

        Public Sub New(x As Single, y As Single)
            Me.X = x
            Me.Y = y
        End Sub

        Public Function ToPointF() As PointF
            Return New PointF(X, Y)
        End Function

        Public Overrides Function ToString() As String
            Return "{X=" & X & ", Y=" & Y & "}"
        End Function
    End Structure
End Namespace
