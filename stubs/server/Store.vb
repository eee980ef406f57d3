' Stand-in server: the record store. Each table is a JSON array of row objects in <data folder>/<table>.json,
' seeded from seed.json when the folder is empty; uploaded and served files live in <data folder>/files/.

Namespace StandInServer
    Public Module Store
        Private dataDir As String
        Private ReadOnly tables As New Dictionary(Of String, JArray)(StringComparer.OrdinalIgnoreCase)
        Public ReadOnly Lock As New Object

        Public Sub Open(folder As String, seedFile As String)
            dataDir = folder
            Directory.CreateDirectory(Path.Combine(dataDir, "files"))
            Dim existing = Directory.GetFiles(dataDir, "*.json")
            If existing.Length = 0 AndAlso File.Exists(seedFile) Then
                For Each p As JProperty In JObject.Parse(File.ReadAllText(seedFile)).Properties()
                    tables(p.Name) = CType(p.Value, JArray)
                    Save(p.Name)
                Next
            Else
                For Each f In existing
                    tables(Path.GetFileNameWithoutExtension(f)) = JArray.Parse(File.ReadAllText(f))
                Next
            End If
        End Sub

        Public Function Table(name As String) As JArray
            Dim t As JArray = Nothing
            If Not tables.TryGetValue(name, t) Then
                t = New JArray()
                tables(name) = t
            End If
            Return t
        End Function

        Public Sub Save(name As String)
            File.WriteAllText(Path.Combine(dataDir, name & ".json"), Table(name).ToString())
        End Sub

        Public Function Text(v As JToken) As String
            If v Is Nothing OrElse v.Type = JTokenType.Null Then Return ""
            Return v.ToString()
        End Function

        ''' <summary>True when a row of the table has this column.</summary>
        Public Function HasColumn(name As String, column As String) As Boolean
            Return Table(name).OfType(Of JObject)().Any(Function(r) r.Property(column) IsNot Nothing)
        End Function

        ''' <summary>The rows whose column equals one of the comma-separated values.</summary>
        Public Function Rows(name As String, column As String, values As String) As List(Of JObject)
            Dim wanted = values.Split(","c).Select(Function(v) v.Trim()).ToList()
            Return Table(name).OfType(Of JObject)().Where(Function(r) wanted.Contains(Text(r(column)), StringComparer.OrdinalIgnoreCase)).ToList()
        End Function

        Public Function Find(name As String, column As String, value As String) As JObject
            Return Rows(name, column, value).FirstOrDefault()
        End Function

        ''' <summary>The rows that match every filter: equal (case aside), or containing the text for the columns in contains.</summary>
        Public Function Where(name As String, filters As Dictionary(Of String, String), contains As ICollection(Of String)) As List(Of JObject)
            Return Table(name).OfType(Of JObject)().Where(
                Function(r) filters.All(Function(f)
                                            Dim v = Text(r(f.Key))
                                            If contains IsNot Nothing AndAlso contains.Contains(f.Key) Then Return v.IndexOf(f.Value, StringComparison.OrdinalIgnoreCase) >= 0
                                            Return String.Equals(v, f.Value, StringComparison.OrdinalIgnoreCase)
                                        End Function)).ToList()
        End Function

        ''' <summary>Adds a row with the next id and saves the table; returns the id.</summary>
        Public Function Add(name As String, row As JObject) As Long
            Dim t = Table(name)
            Dim id As Long = 1
            For Each r As JObject In t.OfType(Of JObject)()
                Dim n As Long
                If Long.TryParse(Text(r("id")), n) AndAlso n >= id Then id = n + 1
            Next
            row("id") = id
            t.Add(row)
            Save(name)
            Return id
        End Function

        ''' <summary>Sets the changes on each row whose column is one of the values; returns how many rows changed.</summary>
        Public Function Update(name As String, column As String, values As String, changes As JObject) As Integer
            Dim found = Rows(name, column, values)
            For Each r In found
                For Each p As JProperty In changes.Properties()
                    r(p.Name) = p.Value.DeepClone()
                Next
            Next
            If found.Count > 0 Then Save(name)
            Return found.Count
        End Function

        Public Function Delete(name As String, column As String, values As String) As Integer
            Dim found = Rows(name, column, values)
            For Each r In found
                r.Remove()
            Next
            If found.Count > 0 Then Save(name)
            Return found.Count
        End Function

        ''' <summary>A file of the data folder's files/ by its URL path, or Nothing.</summary>
        Public Function ReadFile(urlPath As String) As Byte()
            Dim rel = Uri.UnescapeDataString(urlPath).TrimStart("/"c).Replace("..", "")
            Dim full = Path.Combine(dataDir, "files", rel)
            Return If(File.Exists(full), File.ReadAllBytes(full), Nothing)
        End Function

        ''' <summary>Keeps an uploaded file under files/<folder>/ and returns its URL path (without the leading /).</summary>
        Public Function SaveFile(folder As String, fileName As String, bytes As Byte()) As String
            Dim rel = folder.Trim("/"c) & "/" & Path.GetFileName(fileName)
            Dim full = Path.Combine(dataDir, "files", rel)
            Directory.CreateDirectory(Path.GetDirectoryName(full))
            File.WriteAllBytes(full, bytes)
            Return rel
        End Function
    End Module
End Namespace
