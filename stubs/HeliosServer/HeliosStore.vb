' Helios stand-in: the tables of the fleet (a DataSet read from and written back to one XML file with
' its schema), the open sessions, and the conversions between the texts of the SOAP calls and the
' typed columns.
Public Class HeliosSession
    Public SessionID As String
    Public UserID As Integer
    Public UserName As String
    Public DomainID As Integer
    Public LastSeen As DateTime
End Class

Public Class HeliosStore

    Public ReadOnly Data As New DataSet("HeliosData")
    Public ReadOnly Sessions As New Dictionary(Of String, HeliosSession)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly fileName As String

    Public Sub New(ByVal file As String)
        fileName = file
        Data.ReadXml(file, XmlReadMode.ReadSchema)
        Data.AcceptChanges()
        ' An integer column that has no LastID yet starts from its largest stored value, so that no ID of
        ' the data as read is given again once its row is deleted.
        For Each t As DataTable In Data.Tables
            For Each c As DataColumn In t.Columns
                If c.DataType Is GetType(Integer) AndAlso Not c.ExtendedProperties.Contains("LastID") Then c.ExtendedProperties("LastID") = NewID(t, c.ColumnName) - 1
            Next
        Next
    End Sub

    Public Function Table(ByVal name As String) As DataTable
        Dim t = Data.Tables(name)
        If t Is Nothing Then Throw New InvalidOperationException("Tabela desconhecida: " & name)
        Return t
    End Function

    Public Sub Save()
        Data.AcceptChanges()
        Dim tmp As String = fileName & ".tmp"
        Data.WriteXml(tmp, XmlWriteMode.WriteSchema)
        If File.Exists(fileName) Then File.Delete(fileName)
        File.Move(tmp, fileName)
    End Sub

    Public Function Setting(ByVal name As String) As String
        For Each r As DataRow In Table("Setting").Rows
            If String.Equals(CStr(r("Name")), name, StringComparison.OrdinalIgnoreCase) Then Return CStr(r("Value"))
        Next
        Return ""
    End Function

    ' Next value of an integer key column: one more than the largest it ever held (kept with the column's
    ' schema in the data file as LastID, from the data as first read on), so a deleted row's ID is never given again.
    Public Function NewID(ByVal t As DataTable, ByVal col As String) As Integer
        Dim max As Integer = CInt(If(t.Columns(col).ExtendedProperties("LastID"), 0))
        For Each r As DataRow In t.Rows
            If r.RowState <> DataRowState.Deleted AndAlso Not IsDBNull(r(col)) Then max = Math.Max(max, CInt(r(col)))
        Next
        t.Columns(col).ExtendedProperties("LastID") = max + 1
        Return max + 1
    End Function

    ' ---------------- conversions

    Public Shared ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture

    ' Text of a call into the type of a column. An empty text is DBNull except for String columns.
    Public Shared Function Conv(ByVal s As String, ByVal t As Type) As Object
        If s Is Nothing Then s = ""
        If t Is GetType(String) Then Return s
        s = s.Trim()
        If s = "" OrElse s.Equals("null", StringComparison.OrdinalIgnoreCase) Then Return DBNull.Value
        Select Case t
            Case GetType(Integer), GetType(Short), GetType(Byte), GetType(Long)
                Dim b As Boolean
                If Boolean.TryParse(s, b) Then Return Convert.ChangeType(If(b, 1, 0), t)
                Return Convert.ChangeType(Math.Round(ParseDouble(s)), t, Inv)
            Case GetType(Double), GetType(Single)
                Return Convert.ChangeType(ParseDouble(s), t, Inv)
            Case GetType(Decimal)
                Return CDec(ParseDouble(s))
            Case GetType(Boolean)
                Select Case s.ToUpperInvariant()
                    Case "1", "TRUE", "-1", "S", "Y", "T" : Return True
                    Case Else : Return False
                End Select
            Case GetType(DateTime)
                Return ParseDate(s)
            Case GetType(Guid)
                Return New Guid(s)
        End Select
        Return Convert.ChangeType(s, t, Inv)
    End Function

    Public Shared Function ParseDouble(ByVal s As String) As Double
        s = s.Trim()
        If s.Contains(",") AndAlso Not s.Contains(".") Then s = s.Replace(",", ".")
        Return Double.Parse(s, NumberStyles.Float Or NumberStyles.AllowThousands, Inv)
    End Function

    Private Shared ReadOnly DateForms As String() = {"yyyyMMddHHmmss", "yyyyMMddHHmm", "yyyyMMdd", "yyyy-MM-ddTHH:mm:ss", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd", "dd/MM/yyyy HH:mm:ss", "dd/MM/yyyy HH:mm", "dd/MM/yyyy"}

    Public Shared Function ParseDate(ByVal s As String) As DateTime
        Dim d As DateTime
        If DateTime.TryParseExact(s.Trim(), DateForms, Inv, DateTimeStyles.None, d) Then Return d
        If DateTime.TryParse(s, Inv, DateTimeStyles.None, d) Then Return d
        Return DateTime.Parse(s, New CultureInfo("pt-BR"))
    End Function

    ' A date given without its time (yyyyMMdd) stands for the whole day.
    Public Shared Function IsDayOnly(ByVal s As String) As Boolean
        s = s.Trim()
        Return s.Length = 8 AndAlso s.All(AddressOf Char.IsDigit) OrElse (s.Length = 10 AndAlso Not s.Contains(":") AndAlso (s.Contains("-") OrElse s.Contains("/")))
    End Function

    ' Value for a column the program reads without a DBNull check.
    Public Shared Function DefaultOf(ByVal t As Type) As Object
        If t Is GetType(String) Then Return ""
        If t Is GetType(DateTime) Then Return New DateTime(2000, 1, 1)
        If t Is GetType(Guid) Then Return Guid.Empty
        If t Is GetType(Boolean) Then Return False
        Return Convert.ChangeType(0, t)
    End Function

    ' Keys are matched by their text, so 5, 5S and "5" are one key.
    Public Shared Function KeyText(ByVal v As Object) As String
        If v Is Nothing OrElse IsDBNull(v) Then Return Nothing
        If TypeOf v Is IFormattable Then Return CType(v, IFormattable).ToString(Nothing, Inv)
        Return v.ToString().Trim()
    End Function

    Public Shared Function SameKey(ByVal a As Object, ByVal b As Object) As Boolean
        Dim x = KeyText(a), y = KeyText(b)
        Return x IsNot Nothing AndAlso y IsNot Nothing AndAlso String.Equals(x, y, StringComparison.OrdinalIgnoreCase)
    End Function

    ' Great-circle distance in metres.
    Public Shared Function Distance(ByVal lat1 As Double, ByVal lon1 As Double, ByVal lat2 As Double, ByVal lon2 As Double) As Double
        Dim r = Math.PI / 180
        Dim dLat = (lat2 - lat1) * r, dLon = (lon2 - lon1) * r
        Dim a = Math.Sin(dLat / 2) ^ 2 + Math.Cos(lat1 * r) * Math.Cos(lat2 * r) * Math.Sin(dLon / 2) ^ 2
        Return 6371000 * 2 * Math.Atan2(Math.Sqrt(a), Math.Sqrt(1 - a))
    End Function

End Class
