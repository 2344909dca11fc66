''' <summary>
''' Sorts ListView items by the text of one column, read as text, number or date. Each
''' InvertSortOrder flips the order, starting with ascending.
''' </summary>
Public Class ListViewItemSorterClass
    Implements IComparer

    ''' <summary>
    ''' Index into SubItems, where 0 is the item's own text. An index outside the range reads as
    ''' empty text through CellText.
    ''' </summary>
    Public Column As Integer = 0
    ''' <summary>
    ''' Compare uses this value to choose between numeric, date and text comparison.
    ''' DetectColumnType can supply it.
    ''' </summary>
    Public ColumnType As ListViewColumnType = ListViewColumnType.Text
    ''' <summary>
    ''' Binary gives an ordinal, case-sensitive comparison. Text gives a case-insensitive comparison
    ''' in the chosen culture.
    ''' </summary>
    Public CompareMethod As CompareMethod = CompareMethod.Binary
    ''' <summary>
    ''' When True, two texts are compared only over the length of the shorter one.
    ''' </summary>
    Public CompareFromLeftToDiff As Boolean = False
    ''' <summary>
    ''' Culture of the text comparison (e.g. "pt"); empty uses the current culture.
    ''' </summary>
    Public CultureInfoName As String = String.Empty

    ''' <summary>
    ''' Starting at Descending means the first InvertSortOrder call yields Ascending. If it is never
    ''' called, Compare sorts descending.
    ''' </summary>
    Private Order As SortOrder = SortOrder.Descending

    Public Sub InvertSortOrder()
        If Order = SortOrder.Ascending Then
            Order = SortOrder.Descending
        Else
            Order = SortOrder.Ascending
        End If
    End Sub

    ''' <summary>
    ''' Numeric when every non-empty cell of the column is a number, Date when every one is a
    ''' date, else Text.
    ''' </summary>
    Public Function DetectColumnType(ByVal lv As ListView, ByVal col As Integer) As ListViewColumnType
        ' Both flags start True, and only a non-empty cell that fails to parse can clear one. The
        ' loop stops once both are cleared. For example, a column holding "5" and "x" ends as
        ' Text, because "x" clears both flags.
        Dim isNumber As Boolean = True
        Dim isDate As Boolean = True
        Dim count As Integer = 0
        Dim d As Double
        Dim dt As Date
        For Each item As ListViewItem In lv.Items
            Dim s As String = CellText(item, col)
            If s.Length = 0 Then Continue For
            count += 1
            If isNumber AndAlso Not Double.TryParse(s, Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, d) Then isNumber = False
            If isDate AndAlso Not Date.TryParse(s, Globalization.CultureInfo.CurrentCulture, Globalization.DateTimeStyles.None, dt) Then isDate = False
            If Not isNumber AndAlso Not isDate Then Exit For
        Next
        ' A ListView with no items, or a column with only empty cells, is reported as Text.
        If count = 0 Then Return ListViewColumnType.Text
        ' Numeric is tested before Date, so a column whose cells parse as both counts as Numeric.
        If isNumber Then Return ListViewColumnType.Numeric
        If isDate Then Return ListViewColumnType.Date
        Return ListViewColumnType.Text
    End Function

    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
        Dim a As String = CellText(CType(x, ListViewItem), Column)
        Dim b As String = CellText(CType(y, ListViewItem), Column)
        Dim result As CompareResult

        Select Case ColumnType
            Case ListViewColumnType.Numeric
                result = CompareNumbers(a, b)
            Case ListViewColumnType.Date
                result = CompareDates(a, b)
            ' AutoDetect decides for each pair of cells: numeric if both parse as numbers,
            ' otherwise date if both parse as dates, otherwise text.
            Case ListViewColumnType.AutoDetect
                Dim d1, d2 As Double
                Dim t1, t2 As Date
                If Double.TryParse(a, Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, d1) AndAlso _
                   Double.TryParse(b, Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, d2) Then
                    result = CompareNumbers(a, b)
                ElseIf Date.TryParse(a, t1) AndAlso Date.TryParse(b, t2) Then
                    result = CompareDates(a, b)
                Else
                    result = CompareTexts(a, b)
                End If
            Case Else
                result = CompareTexts(a, b)
        End Select

        ' Descending order negates the integer value of the result, which reverses the order.
        If Order = SortOrder.Descending Then Return -CInt(result)
        Return CInt(result)
    End Function

    Private Shared Function CellText(ByVal item As ListViewItem, ByVal col As Integer) As String
        ' A missing item or an out-of-range column reads as empty. Trimming keeps surrounding
        ' spaces from affecting parsing or text order.
        If item Is Nothing OrElse col < 0 OrElse col >= item.SubItems.Count Then Return String.Empty
        Return If(item.SubItems(col).Text, String.Empty).Trim
    End Function

    ''' <summary>
    ''' Only the sign of the input counts; for example, -7 becomes FirstIsSmallerThanSecond.
    ''' </summary>
    Private Shared Function Sign(ByVal n As Integer) As CompareResult
        If n < 0 Then Return CompareResult.FirstIsSmallerThanSecond
        If n > 0 Then Return CompareResult.FirstIsBiggerThanSecond
        Return CompareResult.FirstIsEqualToSecond
    End Function

    ''' <summary>
    ''' A cell that is not a number sorts before every number.
    ''' </summary>
    Private Function CompareNumbers(ByVal a As String, ByVal b As String) As CompareResult
        Dim d1, d2 As Double
        Dim ok1 As Boolean = Double.TryParse(a, Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, d1)
        Dim ok2 As Boolean = Double.TryParse(b, Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, d2)
        If ok1 AndAlso ok2 Then Return Sign(d1.CompareTo(d2))
        ' If neither cell parses, the cells are compared as text. If only one parses, it counts as
        ' bigger: "abc" against "5" gives FirstIsSmallerThanSecond.
        If ok1 = ok2 Then Return CompareTexts(a, b)
        Return If(ok1, CompareResult.FirstIsBiggerThanSecond, CompareResult.FirstIsSmallerThanSecond)
    End Function

    ''' <summary>
    ''' A cell that is not a date sorts before every date.
    ''' </summary>
    Private Function CompareDates(ByVal a As String, ByVal b As String) As CompareResult
        Dim t1, t2 As Date
        Dim ok1 As Boolean = Date.TryParse(a, Globalization.CultureInfo.CurrentCulture, Globalization.DateTimeStyles.None, t1)
        Dim ok2 As Boolean = Date.TryParse(b, Globalization.CultureInfo.CurrentCulture, Globalization.DateTimeStyles.None, t2)
        If ok1 AndAlso ok2 Then Return Sign(t1.CompareTo(t2))
        ' The same rule applies with dates: two unparseable cells are compared as text, and
        ' otherwise the parsed date counts as bigger.
        If ok1 = ok2 Then Return CompareTexts(a, b)
        Return If(ok1, CompareResult.FirstIsBiggerThanSecond, CompareResult.FirstIsSmallerThanSecond)
    End Function

    Private Function CompareTexts(ByVal a As String, ByVal b As String) As CompareResult
        If CompareFromLeftToDiff Then
            ' Both texts are cut to the shorter length, so "abc" and "abcdef" compare as equal.
            Dim n As Integer = Math.Min(a.Length, b.Length)
            a = a.Substring(0, n)
            b = b.Substring(0, n)
        End If
        Dim culture As Globalization.CultureInfo = Globalization.CultureInfo.CurrentCulture
        Try
            ' The culture is built on every call. An unknown name throws CultureNotFoundException,
            ' which is caught, leaving the current culture in use.
            If Not String.IsNullOrEmpty(CultureInfoName) Then culture = New Globalization.CultureInfo(CultureInfoName)
        Catch ex As Globalization.CultureNotFoundException
        End Try
        If CompareMethod = CompareMethod.Text Then
            ' The True argument makes this comparison ignore case.
            Return Sign(String.Compare(a, b, True, culture))
        End If
        ' An ordinal comparison uses character codes, so "B" sorts before "a".
        Return Sign(String.CompareOrdinal(a, b))
    End Function

End Class
