''' <summary>
''' Holds a package's length, width, height and weight as Long values, plus a count of accepted
''' setter calls. Callers set the values, then ask setDemension or getDemension whether the count is
''' exactly four, and read failures through getErrMsg. getDemension also resets everything when the
''' count is wrong. clearOldData starts a new package.
''' </summary>
Public Class packageDemensionvb
    Private errMsg As String

    Private length As Long
    Private width As Long
    Private height As Long
    Private weight As Long
    ''' <summary>
    ''' Counts setter calls, not distinct fields: calling setLength twice plus setWidth and
    ''' setHeight reaches 4 while weight stays 0.
    ''' </summary>
    Private verifyInt As Integer = 0

    Public Sub clearOldData()
        verifyInt = 0
        length = 0
        width = 0
        height = 0
        weight = 0
    End Sub

    Public Function setLength(ByVal len As Long) As Boolean
        If Not IsNumeric(len) Then
            errMsg = "length is incorrect!"
            Return False
        End If
        ' Each accepted call raises the count, so a fifth call makes it 5 and both checks fail
        ' until clearOldData.
        verifyInt += 1
        length = len
        Return True
    End Function

    Public Function setWidth(ByVal wid As Long) As Boolean
        If Not IsNumeric(wid) Then
            errMsg = "length is incorrect!"
            Return False
        End If
        verifyInt += 1
        width = wid
        Return True
    End Function

    Public Function setHeight(ByVal ht As Long) As Boolean
        If Not IsNumeric(ht) Then
            errMsg = "length is incorrect!"
            Return False
        End If
        verifyInt += 1
        height = ht
        Return True
    End Function

    Public Function setWeight(ByVal wt As Long) As Boolean
        If Not IsNumeric(wt) Then
            errMsg = "length is incorrect!"
            Return False
        End If
        verifyInt += 1
        weight = wt
        Return True
    End Function

    Public Function getLength() As Long
        Return length
    End Function

    Public Function getHeight() As Long
        Return height
    End Function

    Public Function getWidth() As Long
        Return width
    End Function

    Public Function getWeight() As Long
        Return weight
    End Function

    Public Function getDemension() As Boolean
        If verifyInt <> 4 Then
            errMsg = "demension does not exist"
            ' Unlike setDemension, failure here also erases all four values.
            clearOldData()
            Return False
        Else
            Return True
        End If
    End Function

    Public Function setDemension() As Boolean
        If verifyInt <> 4 Then
            errMsg = "must set up all parameters."
            Return False
        Else
            Return True
        End If
    End Function

    Public Function getErrMsg() As String
        ' Keeps the last failure message, because successful calls never clear it.
        Return errMsg
    End Function
End Class
