''' <summary>
''' A colour flag and its note, placed on the case, return and payment dispute screens. Flag index 0 means
''' no flag; 1 to 6 are the colours of flagColorCb in order.
''' </summary>
Public Class flagNote
    Private Shared ReadOnly flagColors As Color() = {Color.Transparent, Color.Red, Color.Orange, Color.Yellow, Color.Green, Color.Blue, Color.Purple}

    ''' <summary>The colour of a flag index as the lists show it; no flag (0) is transparent.</summary>
    Public Shared Function flagColor(ByVal flagIndex As Object) As Color
        Dim i As Integer
        If Integer.TryParse(Convert.ToString(flagIndex), i) AndAlso i > 0 AndAlso i < flagColors.Length Then Return flagColors(i)
        Return Color.Transparent
    End Function

    Private Sub flagNote_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If flagColorCb.SelectedIndex < 0 Then flagColorCb.SelectedIndex = 0
    End Sub

    Private Sub flagColorCb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles flagColorCb.SelectedIndexChanged
        Dim i As Integer = flagColorCb.SelectedIndex
        flagColorPnl.BackColor = If(i > 0 AndAlso i < flagColors.Length, flagColors(i), Color.Transparent)
    End Sub

    Public Sub reset()
        flagColorCb.SelectedIndex = 0
        flagNoteTxt.Text = ""
        flagOperatorLb.Text = ""
    End Sub

    Public Sub setFlagColor(ByVal flagIndex As String)
        Dim i As Integer
        If Integer.TryParse(flagIndex, i) AndAlso i >= 0 AndAlso i < flagColors.Length Then
            flagColorCb.SelectedIndex = i
        Else
            flagColorCb.SelectedIndex = 0
        End If
    End Sub

    Public Sub setFlagNote(ByVal note As String)
        flagNoteTxt.Text = note
    End Sub

    Public Sub setFlagOperator(ByVal text As String)
        flagOperatorLb.Text = text
    End Sub

    ''' <summary>
    ''' True when a colour is chosen and a note is written; otherwise tells the user what is missing.
    ''' </summary>
    Public Function veryFlagInfo() As Boolean
        If getFlagIndex() <= 0 Then
            MsgBox("Please choose a flag color!", MsgBoxStyle.Critical)
            flagColorCb.Focus()
            Return False
        End If
        If getFlagNote() = "" Then
            MsgBox("flag note is required!", MsgBoxStyle.Critical)
            flagNoteTxt.Focus()
            Return False
        End If
        Return True
    End Function

    Public Function getFlagIndex() As Integer
        Return Math.Max(flagColorCb.SelectedIndex, 0)
    End Function

    Public Function getFlagNote() As String
        Return flagNoteTxt.Text.Trim()
    End Function
End Class
