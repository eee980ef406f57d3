' Stand-in for DevExpress.XtraSpellChecker (DevExpress WinForms suite): SpellChecker with OpenOffice (Hunspell .dic/.aff) dictionaries.

Imports System.Globalization
Imports System.IO
Imports System.Text

Namespace DevExpress.XtraSpellChecker

    Public Enum SpellCheckMode
        OnDemand
        AsYouType
    End Enum

    ''' <summary>Per-control spelling options (SpellChecker.SetSpellCheckerOptions).</summary>
    Public Class OptionsSpelling
        Public Property IgnoreUpperCaseWords As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property IgnoreWordsWithNumbers As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property IgnoreEmails As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property IgnoreUri As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
    End Class

    ''' <summary>Settings of the as-you-type mode.</summary>
    Public Class CheckAsYouTypeOptions
        ''' <summary>When True, every text control inside SpellChecker.ParentContainer is checked.</summary>
        Public Property CheckControlsInParentContainer As Boolean
    End Class

    ''' <summary>Base of the dictionaries: a word list for one culture, read from DictionaryPath.</summary>
    Public MustInherit Class SpellCheckerDictionaryBase
        Private _loaded As Boolean

        Public Property Culture As CultureInfo = CultureInfo.InvariantCulture
        Public Property DictionaryPath As String = ""
        Public Property Encoding As Encoding

        Public ReadOnly Property Loaded As Boolean
            Get
                Return _loaded
            End Get
        End Property

        Public Sub Load()
            LoadCore()
            _loaded = True
        End Sub

        Protected MustOverride Sub LoadCore()

        ''' <summary>True when the word (or a form of it made by the dictionary's rules) is in the dictionary.</summary>
        Public Function Contains(word As String) As Boolean
            If Not _loaded Then Load()
            Return ContainsCore(word)
        End Function

        Protected MustOverride Function ContainsCore(word As String) As Boolean

        Friend Overridable ReadOnly Property TryCharacters As String
            Get
                Return "esianrtolcdugmphbyfvkwzxjq'"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' An OpenOffice (Hunspell) dictionary: the .dic word list (DictionaryPath) with its flags and the .aff affix
    ''' rules (GrammarPath) that make the other forms of each word (PFX/SFX).
    ''' </summary>
    Public Class SpellCheckerOpenOfficeDictionary
        Inherits SpellCheckerDictionaryBase

        Private Class AffixRule
            Public Strip As String
            Public Add As String
            Public Condition As Text.RegularExpressions.Regex
            Public Cross As Boolean
        End Class

        Private ReadOnly _words As New Dictionary(Of String, String())(StringComparer.Ordinal)
        Private ReadOnly _prefixes As New Dictionary(Of String, List(Of AffixRule))(StringComparer.Ordinal)
        Private ReadOnly _suffixes As New Dictionary(Of String, List(Of AffixRule))(StringComparer.Ordinal)
        Private _flagMode As String = "char"
        Private _try As String = ""

        Public Property GrammarPath As String = ""

        Friend Overrides ReadOnly Property TryCharacters As String
            Get
                If _try <> "" Then Return _try
                Return MyBase.TryCharacters
            End Get
        End Property

        Protected Overrides Sub LoadCore()
            _words.Clear() : _prefixes.Clear() : _suffixes.Clear()
            Dim enc As Encoding = If(Me.Encoding, Nothing)
            If Not String.IsNullOrEmpty(GrammarPath) AndAlso File.Exists(GrammarPath) Then
                If enc Is Nothing Then enc = DetectAffixEncoding(GrammarPath)
                LoadAffixes(File.ReadAllLines(GrammarPath, enc))
            End If
            If enc Is Nothing Then enc = System.Text.Encoding.UTF8
            If Not String.IsNullOrEmpty(DictionaryPath) AndAlso File.Exists(DictionaryPath) Then
                LoadWords(File.ReadAllLines(DictionaryPath, enc))
            End If
        End Sub

        Private Shared Function DetectAffixEncoding(path As String) As Encoding
            For Each line In File.ReadLines(path, System.Text.Encoding.GetEncoding("ISO-8859-1"))
                Dim t = line.Trim()
                If t.StartsWith("SET ", StringComparison.Ordinal) Then
                    Try
                        Return System.Text.Encoding.GetEncoding(t.Substring(4).Trim())
                    Catch ex As ArgumentException
                        Return System.Text.Encoding.UTF8
                    End Try
                End If
            Next
            ' With no SET line this stub falls back to UTF-8, while Hunspell reads such affix and
            ' dictionary files as ISO8859-1.
            Return System.Text.Encoding.UTF8
        End Function

        Private Sub LoadAffixes(lines As String())
            Dim i As Integer = 0
            While i < lines.Length
                Dim parts = SplitFields(lines(i))
                i += 1
                If parts.Length = 0 Then Continue While
                ' Only the FLAG, TRY, PFX and SFX directives are read in this stub. Other .aff
                ' directives, such as REP, COMPOUNDFLAG, FORBIDDENWORD or NEEDAFFIX, are skipped,
                ' although Hunspell uses them for suggestions, compound words, forbidden words and
                ' stems that must take an affix.
                Select Case parts(0)
                    Case "FLAG"
                        If parts.Length > 1 Then _flagMode = parts(1)
                    Case "TRY"
                        If parts.Length > 1 Then _try = parts(1)
                    Case "PFX", "SFX"
                        ' Header: PFX flag cross_product count; then count rule lines.
                        If parts.Length < 4 Then Continue While
                        Dim count As Integer
                        If Not Integer.TryParse(parts(3), count) Then Continue While
                        Dim cross = parts(2) = "Y"
                        Dim isPrefix = parts(0) = "PFX"
                        Dim table = If(isPrefix, _prefixes, _suffixes)
                        Dim rules As List(Of AffixRule) = Nothing
                        If Not table.TryGetValue(parts(1), rules) Then
                            rules = New List(Of AffixRule)
                            table(parts(1)) = rules
                        End If
                        For n = 1 To count
                            If i >= lines.Length Then Exit For
                            Dim r = SplitFields(lines(i))
                            i += 1
                            If r.Length < 4 Then Continue For
                            Dim add = r(3)
                            Dim slash = add.IndexOf("/"c)
                            ' Any continuation flags after the slash are dropped in this stub, so
                            ' a form made by one affix cannot take another here, unlike Hunspell,
                            ' which applies those flags (for example, two suffixes in a row).
                            If slash >= 0 Then add = add.Substring(0, slash)
                            Dim cond = If(r.Length > 4, r(4), ".")
                            rules.Add(New AffixRule With {
                                .Strip = If(r(2) = "0", "", r(2)),
                                .Add = If(add = "0", "", add),
                                .Cross = cross,
                                .Condition = New Text.RegularExpressions.Regex(If(isPrefix, "^" & cond, cond & "$"))})
                        Next
                End Select
            End While
        End Sub

        Private Shared Function SplitFields(line As String) As String()
            Dim hash = line.IndexOf("#"c)
            If hash = 0 Then Return New String() {}
            Return line.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
        End Function

        Private Sub LoadWords(lines As String())
            For n = 0 To lines.Length - 1
                Dim line = lines(n).Trim()
                If line = "" Then Continue For
                ' The first line holds the approximate word count.
                If n = 0 AndAlso line.All(AddressOf Char.IsDigit) Then Continue For
                Dim tab = line.IndexOfAny(New Char() {ControlChars.Tab, " "c})
                If tab > 0 Then line = line.Substring(0, tab)
                Dim word = line
                Dim flags As String() = New String() {}
                Dim slash = FindFlagSlash(line)
                If slash >= 0 Then
                    word = line.Substring(0, slash).Replace("\/", "/")
                    flags = ParseFlags(line.Substring(slash + 1))
                End If
                Dim known As String() = Nothing
                If _words.TryGetValue(word, known) Then
                    _words(word) = known.Concat(flags).Distinct().ToArray()
                Else
                    _words(word) = flags
                End If
            Next
        End Sub

        Private Shared Function FindFlagSlash(line As String) As Integer
            For k = 1 To line.Length - 1
                If line(k) = "/"c AndAlso line(k - 1) <> "\"c Then Return k
            Next
            Return -1
        End Function

        Private Function ParseFlags(s As String) As String()
            Select Case _flagMode
                Case "long"
                    Dim list As New List(Of String)
                    For k = 0 To s.Length - 1 Step 2
                        list.Add(s.Substring(k, Math.Min(2, s.Length - k)))
                    Next
                    Return list.ToArray()
                Case "num"
                    Return s.Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries)
                Case Else
                    Return s.Select(Function(c) c.ToString()).ToArray()
            End Select
        End Function

        Protected Overrides Function ContainsCore(word As String) As Boolean
            If String.IsNullOrEmpty(word) Then Return True
            If ContainsForm(word) Then Return True
            ' A capitalised word ("Hello") or one in capitals ("HELLO", "PARIS") is right when its lower-case
            ' (or, in capitals, its title-case) form is; mixed case ("hElLo") is not.
            Dim lower = word.ToLower(Culture)
            Dim title = Char.ToUpper(lower(0), Culture) & lower.Substring(1)
            Dim allCaps = word = word.ToUpper(Culture)
            If word = title OrElse allCaps Then
                If lower <> word AndAlso ContainsForm(lower) Then Return True
            End If
            If allCaps AndAlso title <> word AndAlso ContainsForm(title) Then Return True
            Return False
        End Function

        Private Function HasFlag(stem As String, flag As String) As Boolean
            Dim flags As String() = Nothing
            Return _words.TryGetValue(stem, flags) AndAlso Array.IndexOf(flags, flag) >= 0
        End Function

        Private Function ContainsForm(word As String) As Boolean
            If _words.ContainsKey(word) Then Return True
            If CheckSuffix(word, Nothing) Then Return True
            For Each pair In _prefixes
                For Each rule In pair.Value
                    If Not word.StartsWith(rule.Add, StringComparison.Ordinal) Then Continue For
                    Dim stem = rule.Strip & word.Substring(rule.Add.Length)
                    If stem = "" OrElse Not rule.Condition.IsMatch(stem) Then Continue For
                    If HasFlag(stem, pair.Key) Then Return True
                    ' Prefix and suffix together, when the prefix allows cross products.
                    If rule.Cross AndAlso CheckSuffix(stem, pair.Key) Then Return True
                Next
            Next
            Return False
        End Function

        Private Function CheckSuffix(word As String, crossPrefixFlag As String) As Boolean
            For Each pair In _suffixes
                For Each rule In pair.Value
                    If crossPrefixFlag IsNot Nothing AndAlso Not rule.Cross Then Continue For
                    If Not word.EndsWith(rule.Add, StringComparison.Ordinal) Then Continue For
                    Dim stem = word.Substring(0, word.Length - rule.Add.Length) & rule.Strip
                    If stem = "" OrElse Not rule.Condition.IsMatch(stem) Then Continue For
                    If Not HasFlag(stem, pair.Key) Then Continue For
                    If crossPrefixFlag Is Nothing OrElse HasFlag(stem, crossPrefixFlag) Then Return True
                Next
            Next
            Return False
        End Function
    End Class

    Public Class DictionaryCollection
        Inherits System.Collections.ObjectModel.Collection(Of SpellCheckerDictionaryBase)
    End Class

    ''' <summary>
    ''' Checks the spelling of text controls against its Dictionaries. In AsYouType mode the text controls of
    ''' ParentContainer (or those given options through SetSpellCheckerOptions) get a context menu: right-clicking a
    ''' misspelled word offers the dictionary's suggestions and replaces the word with the one chosen.
    ''' </summary>
    Public Class SpellChecker
        Inherits Component

        Private ReadOnly _dictionaries As New DictionaryCollection()
        Private ReadOnly _options As New Dictionary(Of Control, OptionsSpelling)
        Private ReadOnly _showMenu As New Dictionary(Of Control, Boolean)
        Private ReadOnly _hooked As New HashSet(Of TextBoxBase)
        Private ReadOnly _originalMenus As New Dictionary(Of TextBoxBase, ContextMenuStrip)
        Private _parentContainer As Control
        Private _mode As SpellCheckMode = SpellCheckMode.OnDemand

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Dictionaries As DictionaryCollection
            Get
                Return _dictionaries
            End Get
        End Property

        Public Property Culture As CultureInfo = CultureInfo.CurrentCulture

        Public ReadOnly Property CheckAsYouTypeOptions As New CheckAsYouTypeOptions()

        Public Property ParentContainer As Control
            Get
                Return _parentContainer
            End Get
            Set(value As Control)
                If _parentContainer IsNot Nothing Then RemoveHandler _parentContainer.HandleCreated, AddressOf OnParentHandleCreated
                _parentContainer = value
                If value IsNot Nothing Then
                    AddHandler value.HandleCreated, AddressOf OnParentHandleCreated
                    If value.IsHandleCreated Then HookControls()
                End If
            End Set
        End Property

        Public Property SpellCheckMode As SpellCheckMode
            Get
                Return _mode
            End Get
            Set(value As SpellCheckMode)
                _mode = value
                If value = SpellCheckMode.AsYouType AndAlso _parentContainer IsNot Nothing AndAlso _parentContainer.IsHandleCreated Then HookControls()
            End Set
        End Property

        Public Sub SetSpellCheckerOptions(control As Control, options As OptionsSpelling)
            If control Is Nothing Then Return
            _options(control) = If(options, New OptionsSpelling())
        End Sub

        Public Function GetSpellCheckerOptions(control As Control) As OptionsSpelling
            Dim o As OptionsSpelling = Nothing
            If control IsNot Nothing AndAlso _options.TryGetValue(control, o) Then Return o
            Return New OptionsSpelling()
        End Function

        Public Sub SetShowSpellCheckMenu(control As Control, value As Boolean)
            If control Is Nothing Then Return
            _showMenu(control) = value
        End Sub

        Public Function GetShowSpellCheckMenu(control As Control) As Boolean
            Dim v As Boolean
            If control IsNot Nothing AndAlso _showMenu.TryGetValue(control, v) Then Return v
            Return True
        End Function

        ''' <summary>True when no dictionary of the checker's culture (or of any culture, when none matches) holds the word.</summary>
        Public Function IsMisspelledWord(word As String, culture As CultureInfo) As Boolean
            Dim dicts = DictionariesFor(culture)
            If dicts.Count = 0 Then Return False
            Return Not dicts.Any(Function(d) d.Contains(word))
        End Function

        Private Function DictionariesFor(culture As CultureInfo) As List(Of SpellCheckerDictionaryBase)
            Dim all = _dictionaries.Where(Function(d) d IsNot Nothing).ToList()
            If culture Is Nothing Then Return all
            Dim same = all.Where(Function(d) d.Culture Is Nothing OrElse d.Culture.Equals(CultureInfo.InvariantCulture) OrElse
                                              d.Culture.TwoLetterISOLanguageName = culture.TwoLetterISOLanguageName).ToList()
            Return If(same.Count > 0, same, all)
        End Function

        ''' <summary>Words one edit away from the given word that the dictionaries hold, best first.</summary>
        Public Function GetSuggestions(word As String) As List(Of String)
            Dim result As New List(Of String)
            Dim dicts = DictionariesFor(Culture)
            If dicts.Count = 0 OrElse String.IsNullOrEmpty(word) Then Return result
            Dim letters = dicts(0).TryCharacters
            ' Swapped letters first, then one letter changed, dropped or added.
            Dim candidates As New List(Of String)
            For i = 0 To word.Length - 2
                candidates.Add(word.Substring(0, i) & word(i + 1) & word(i) & word.Substring(i + 2))
            Next
            For i = 0 To word.Length - 1
                For Each c In letters
                    candidates.Add(word.Substring(0, i) & c & word.Substring(i + 1))
                Next
            Next
            For i = 0 To word.Length - 1
                candidates.Add(word.Remove(i, 1))
            Next
            For i = 0 To word.Length
                For Each c In letters
                    candidates.Add(word.Insert(i, c.ToString()))
                Next
            Next
            ' Words written like the checked one (no capital where it has none) come before the others.
            Dim lowerWord = word = word.ToLowerInvariant()
            Dim found As New List(Of String)
            For Each c In candidates.Distinct()
                If c = "" OrElse c = word Then Continue For
                If dicts.Any(Function(d) d.Contains(c)) Then found.Add(c)
            Next
            result.AddRange(found.OrderBy(Function(c) If(lowerWord AndAlso c <> c.ToLowerInvariant(), 1, 0)).Take(8))
            Return result
        End Function

        Private Sub OnParentHandleCreated(sender As Object, e As EventArgs)
            HookControls()
        End Sub

        ''' <summary>
        ''' Only a MouseDown handler is attached here. This stub draws no mark under misspelled
        ''' words, unlike DevExpress, whose as-you-type mode underlines them with a wavy line while
        ''' the user types.
        ''' </summary>
        Private Sub HookControls()
            If _mode <> SpellCheckMode.AsYouType Then Return
            Dim roots As New List(Of Control)
            If CheckAsYouTypeOptions.CheckControlsInParentContainer AndAlso _parentContainer IsNot Nothing Then roots.Add(_parentContainer)
            roots.AddRange(_options.Keys)
            For Each root In roots
                For Each tb In TextBoxesIn(root)
                    If _hooked.Add(tb) Then AddHandler tb.MouseDown, AddressOf OnTextBoxMouseDown
                Next
            Next
        End Sub

        Private Shared Iterator Function TextBoxesIn(c As Control) As IEnumerable(Of TextBoxBase)
            If TypeOf c Is TextBoxBase Then Yield DirectCast(c, TextBoxBase)
            For Each child As Control In c.Controls
                For Each tb In TextBoxesIn(child)
                    Yield tb
                Next
            Next
        End Function

        ''' <summary>The control whose spelling settings apply to a text box (the editor that holds it).</summary>
        Private Function OwnerOf(tb As TextBoxBase) As Control
            Dim c As Control = tb
            While c IsNot Nothing
                If _options.ContainsKey(c) OrElse _showMenu.ContainsKey(c) Then Return c
                c = c.Parent
            End While
            Return tb
        End Function

        Private Sub OnTextBoxMouseDown(sender As Object, e As MouseEventArgs)
            Dim tb = DirectCast(sender, TextBoxBase)
            Dim original As ContextMenuStrip = Nothing
            If _originalMenus.TryGetValue(tb, original) Then
                tb.ContextMenuStrip = original
                _originalMenus.Remove(tb)
            End If
            If e.Button <> MouseButtons.Right OrElse Not GetShowSpellCheckMenu(OwnerOf(tb)) Then Return
            Dim text = tb.Text
            Dim index = tb.GetCharIndexFromPosition(e.Location)
            If index < 0 OrElse index >= text.Length Then Return
            Dim start = index, [end] = index
            While start > 0 AndAlso IsWordChar(text(start - 1)) : start -= 1 : End While
            While [end] < text.Length AndAlso IsWordChar(text([end])) : [end] += 1 : End While
            If [end] <= start Then Return
            Dim word = text.Substring(start, [end] - start).Trim("'"c)
            If word = "" OrElse Not IsChecked(word, GetSpellCheckerOptions(OwnerOf(tb))) Then Return
            If Not IsMisspelledWord(word, Culture) Then Return
            ' The menu holds only the suggestions, or one disabled line when there are none. The
            ' DevExpress spelling menu also offers commands such as ignoring the word or adding it
            ' to a dictionary.
            Dim menu As New ContextMenuStrip()
            Dim wordStart = text.IndexOf(word, start, StringComparison.Ordinal)
            For Each s In GetSuggestions(word)
                Dim suggestion = s
                menu.Items.Add(suggestion, Nothing, Sub()
                                                        tb.Select(wordStart, word.Length)
                                                        tb.SelectedText = suggestion
                                                    End Sub)
            Next
            If menu.Items.Count = 0 Then menu.Items.Add("(no spelling suggestions)").Enabled = False
            _originalMenus(tb) = tb.ContextMenuStrip
            tb.ContextMenuStrip = menu
        End Sub

        Private Shared Function IsWordChar(c As Char) As Boolean
            Return Char.IsLetterOrDigit(c) OrElse c = "'"c
        End Function

        ''' <summary>
        ''' Only the number and upper-case options are read. IgnoreEmails and IgnoreUri are stored
        ''' but nothing in this stub uses them, while in DevExpress they make the checker skip
        ''' e-mail addresses and URIs.
        ''' </summary>
        Private Shared Function IsChecked(word As String, o As OptionsSpelling) As Boolean
            If o.IgnoreWordsWithNumbers <> DevExpress.Utils.DefaultBoolean.False AndAlso word.Any(AddressOf Char.IsDigit) Then Return False
            If o.IgnoreUpperCaseWords <> DevExpress.Utils.DefaultBoolean.False AndAlso word.Length > 1 AndAlso word.All(Function(c) Char.IsUpper(c) OrElse Not Char.IsLetter(c)) Then Return False
            Return True
        End Function
    End Class
End Namespace
