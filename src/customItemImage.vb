' Reads a semicolon-delimited text file into itemLine records, one per line that splits into
' exactly seven fields, and returns them as a list. itemLine is a plain holder whose properties
' keep each field as an unparsed string, so callers do any numeric or date conversion themselves.
Imports System.IO
Module customItemImage
    ''' <summary>
    ''' Returns Nothing when the file has no lines, but returns an empty list when lines exist and
    ''' none has seven fields, so callers must check for both. A missing file raises an exception
    ''' from File.ReadAllLines.
    ''' </summary>
    Public Function loadLocalImageDatabase(ByVal path As String) As List(Of itemLine)
        Dim load_result As New List(Of itemLine)
        Dim temp_list As List(Of String) = File.ReadAllLines(path).ToList
        If temp_list.Count = 0 Then
            Return Nothing
        Else
            For Each str As String In temp_list
                ' Split keeps empty fields, so "a;;c" yields three entries. A line whose values
                ' themselves contain a semicolon splits into more than seven parts and is dropped.
                Dim array_temp As String() = str.Split(";")
                If array_temp.Count = 7 Then
                    Dim temp As New itemLine
                    ' Fields are taken by position in this order: order id, sku, item id,
                    ' quantity, file name, generation date-time, operator.
                    temp.orderId = array_temp(0)
                    temp.sku = array_temp(1)
                    temp.itemId = array_temp(2)
                    temp.quantity = array_temp(3)
                    temp.fileName = array_temp(4)
                    temp.generationDateTime = array_temp(5)
                    temp.operatorName = array_temp(6)
                    load_result.Add(temp)
                End If
            Next
            Return load_result
        End If


    End Function
    ''' <summary>
    ''' Each property reads and writes its matching private field directly, with no validation or
    ''' conversion.
    ''' </summary>
    Public Class itemLine
        Private itemIdStr As String
        Private generationDateTimeStr As String
        Private quantityStr As String
        Private orderIdStr As String
        Private operatorStr As String
        Private skustr As String
        Private fileNameStr As String

        Public Property fileName As String
            Get
                Return fileNameStr
            End Get
            Set(value As String)
                fileNameStr = value
            End Set
        End Property

        Public Property operatorName As String
            Get
                Return operatorStr
            End Get
            Set(value As String)
                operatorStr = value
            End Set
        End Property

        Public Property sku As String
            Get
                Return skustr
            End Get
            Set(value As String)
                skustr = value
            End Set
        End Property

        Public Property orderId As String
            Get
                Return orderIdStr
            End Get
            Set(value As String)
                orderIdStr = value
            End Set
        End Property

        Public Property quantity As String
            Get
                Return quantityStr
            End Get
            Set(value As String)
                quantityStr = value
            End Set
        End Property

        Public Property generationDateTime As String
            Get
                Return generationDateTimeStr
            End Get
            Set(value As String)
                generationDateTimeStr = value
            End Set
        End Property

        Public Property itemId As String
            Get
                Return itemIdStr
            End Get
            Set(value As String)
                itemIdStr = value
            End Set
        End Property
    End Class
End Module
