Imports System.Reflection
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Walks every typed data set of both parts: builds it, makes a row in every table, writes each
''' typed read/write property of the row with a value its combo allows, reads it back (through the
''' property, the column of the same name and the bolNegative overloads) and adds the row. Every
''' failure met is named; the test fails once, at the end, with the whole list.
''' </summary>
Public Class WalkTests

    ' Where a row's own code means something else, by "data set.table.property" (Like patterns).
    ' Properties the walk leaves alone, each with its reason.
    Private Shared ReadOnly Skipped As New Dictionary(Of String, String) From {
        {"dsTmpTraSC.*.X8##_DB7602023TCO", "a record field of width 0 (ExtLenCampoOrg): the setter keeps Left(Value, 0)"}
    }
    ' bolNegative overloads that return a stored value as it is (ds760_005.13 says so at each one).
    Private Shared ReadOnly KeepsSign As String() = Names("ds760_005.760_005", "RH16_Z TotDiff_Z TotDiffTrust_Z ReddEsRF_Z ReddEsRF_ZTrust ReddEsRG_Z ReddEsRG_ZTrust ReddEsRH_Z ReddEsRH_ZTrust ReddEsFruito_Z ReddEsFruito_ZTrust TotAgev_Z TotAgev_ZTrust PerdRF_Z PerdRG_Z PerdRHOrd_Z PerdDiCuiPiena_Z")

    ''' <summary>
    ''' Numeric properties try these values in order. 0 comes last, so the accepted value normally
    ''' differs from the 0 an empty cell reads.
    ''' </summary>
    Private Shared ReadOnly Numbers As Integer() = {1, 2, 3, 4, 5, 6, 7, 8, 9, 0}
    ''' <summary>
    ''' String candidates, cut to the column's MaxLength in Candidates. A combo setter refuses
    ''' values outside its list, so the walk keeps trying until one is accepted.
    ''' </summary>
    Private Shared ReadOnly Texts As String() = {"1", "0", "S", "N", "A", "X", "2", "3", "M", "F", "E", "P", "T", "C", "10", "60"}

    <Fact>
    Public Sub EveryDataSetKeepsWhatItsRowsAreGiven()
        Dim failures As New List(Of String)
        ' One type from each part is enough to reach that part's assembly.
        Dim parts = {GetType(Bridator.lannodor.Base.Serv_Persistenza.ds760_002).Assembly, GetType(SelteNia.Base.Serv_PerSysTracont.dsTmpTraSC).Assembly}
        ' Every public, concrete subclass of DataSetBase is collected. Ordering by full name keeps
        ' the failure list in a stable order.
        Dim dsTypes = parts.SelectMany(Function(a) a.GetTypes()).Where(Function(t) t.IsVisible AndAlso Not t.IsAbstract AndAlso t.IsSubclassOf(GetType(DataSetBase))).OrderBy(Function(t) t.FullName).ToList()
        For Each dsType In dsTypes
            Dim ds As DataSet
            Try
                ds = CType(Activator.CreateInstance(dsType), DataSet)
            Catch ex As Exception
                failures.Add($"{dsType.Name}: New: {Describe(ex)}")
                Continue For
            End Try
            ' Each typed table the data set offers is one of its Tables.
            For Each tableProp In dsType.GetProperties().Where(Function(p) p.PropertyType.IsSubclassOf(GetType(DataTable)) AndAlso p.GetIndexParameters().Length = 0)
                ' The ?. operator turns a table property that returns Nothing into a failure as
                ' well, since Nothing IsNot ds.
                If CType(tableProp.GetValue(ds), DataTable)?.DataSet IsNot ds Then failures.Add($"{dsType.Name}.{tableProp.Name}: not among the data set's Tables")
            Next
            For Each table As DataTable In ds.Tables
                WalkTable($"{dsType.Name}.{table.TableName}", table, failures)
            Next
        Next
        ' This guards against the type query finding almost nothing, which would let the walk pass
        ' with nothing checked.
        Assert.True(dsTypes.Count > 300, $"only {dsTypes.Count} data sets found")
        Assert.True(failures.Count = 0, $"{failures.Count} failures in {dsTypes.Count} data sets:{vbLf}{String.Join(vbLf, failures)}")
    End Sub

    Private Shared Sub WalkTable(ByVal where As String, ByVal table As DataTable, ByVal failures As List(Of String))
        Dim methods = table.GetType().GetMethods()
        ' The typed New…Row method is found by name and signature. Without one, the table's plain
        ' NewRow is used.
        Dim newRow = methods.FirstOrDefault(Function(m) m.Name.StartsWith("New") AndAlso m.Name.EndsWith("Row") AndAlso m.GetParameters().Length = 0 AndAlso m.ReturnType.IsSubclassOf(GetType(DataRow)))
        Dim row As DataRow
        Try
            row = If(newRow Is Nothing, table.NewRow(), CType(newRow.Invoke(table, Nothing), DataRow))
        Catch ex As Exception
            failures.Add($"{where}: New…Row: {Describe(ex)}")
            Return
        End Try
        ' DeclaredOnly keeps the row class's own properties and leaves out those inherited from
        ' DataRow.
        Dim props = row.GetType().GetProperties(BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly)
        ' Overloads share a name, so each group holds a property's plain form together with its
        ' bolNegative forms.
        For Each group In props.GroupBy(Function(p) p.Name)
            ' Skipped keys are Like patterns: * matches any table name and # matches one digit.
            If Matches(Skipped.Keys, $"{where}.{group.Key}") Then Continue For
            Try
                WalkProperty($"{where}.{group.Key}", row, group.ToList(), failures)
            Catch ex As Exception
                failures.Add($"{where}.{group.Key}: {Describe(ex)}")
            End Try
        Next
        Try
            ' Key and non-null columns the walk left empty get a value; a child takes its parent's key.
            For Each col As DataColumn In table.Columns
                ' A key or non-null column still holding DBNull gets the first candidate value for
                ' its type, so that Add does not fail on it.
                If IsDBNull(row(col)) AndAlso (Not col.AllowDBNull OrElse table.PrimaryKey.Contains(col)) Then row(col) = Candidates(col.DataType, col.MaxLength, Nothing).First()
            Next
            For Each rel As DataRelation In table.ParentRelations
                ' Tables are walked in the data set's order, and each gets one row. A parent not
                ' yet walked has no rows, so that relation is skipped.
                If rel.ParentTable.Rows.Count = 0 Then Continue For
                For i = 0 To rel.ChildColumns.Length - 1
                    ' Copying the parent's key columns lets the added row satisfy the relation's
                    ' foreign key constraint.
                    row(rel.ChildColumns(i)) = rel.ParentTable.Rows(0)(rel.ParentColumns(i))
                Next
            Next
            ' The typed Add…Row is the one whose single parameter accepts this row.
            Dim add = methods.FirstOrDefault(Function(m) m.Name.StartsWith("Add") AndAlso m.Name.EndsWith("Row") AndAlso m.GetParameters().Length = 1 AndAlso m.GetParameters()(0).ParameterType.IsInstanceOfType(row))
            If add Is Nothing Then table.Rows.Add(row) Else add.Invoke(table, {row})
            ' Each table gets just this one row, so any other count means the add went astray.
            If table.Rows.Count <> 1 OrElse table.Rows(0) IsNot row Then failures.Add($"{where}: Add…Row: the row is not in the table")
        Catch ex As Exception
            failures.Add($"{where}: Add…Row: {Describe(ex)}")
        End Try
    End Sub

    ' One property name: its plain form (no parameter, or the Optional bolNegative one) and its
    ' bolNegative overloads.
    Private Shared Sub WalkProperty(ByVal where As String, ByVal row As DataRow, ByVal group As List(Of PropertyInfo), ByVal failures As List(Of String))
        ' The plain form has either no index parameter or one optional Boolean; And binds tighter
        ' than OrElse here.
        Dim plain = group.FirstOrDefault(Function(p) p.GetIndexParameters().Length = 0 OrElse IsFlag(p) AndAlso p.GetIndexParameters()(0).IsOptional)
        If plain Is Nothing OrElse Not plain.CanWrite OrElse Not plain.CanRead Then Return
        ' For the optional flag the walk passes False, which gives the unsigned reading.
        Dim args = If(plain.GetIndexParameters().Length = 0, Nothing, New Object() {False})
        ' Only a property named like a column is checked against that column. Any other property
        ' gets just the write and read back.
        Dim col = row.Table.Columns(group(0).Name)
        Dim written As Object = Nothing
        Dim refused As Integer = 0
        For Each value In Candidates(plain.PropertyType, If(col Is Nothing, 0, col.MaxLength), row.Table.DataSet)
            ' The first value that shows no box is kept. Each refused value shows a box, which
            ' CloseShown counts and closes.
            If MessageBoxes.CloseShown(Sub() plain.SetValue(row, value, args)) = 0 Then written = value : Exit For
            refused += 1
        Next
        If written Is Nothing Then
            failures.Add($"{where}: no value accepted ({refused} refused, {plain.PropertyType.Name})")
            Return
        End If
        Check(failures, where, $"wrote {written}, read", plain.GetValue(row, args), written)
        If col Is Nothing Then Return
        Check(failures, where, $"wrote {written}, column {col.ColumnName} holds", row(col), written)
        ' The getters read this column: a second value put straight into the cell must come back.
        Dim other = OtherValue(written)
        ' Putting a second value straight into the cell proves the getter reads this column, not a
        ' copy. For example, a written 1 becomes 7 and "A" becomes "W".
        row(col) = other
        Check(failures, where, $"column holds {other}, read", plain.GetValue(row, args), other)
        For Each flagged In group.Where(Function(p) IsFlag(p) AndAlso p.CanRead)
            Check(failures, where & "(False)", $"column holds {other}, read", flagged.GetValue(row, {False}), other)
            ' With True, the getter must give the negated value, such as -7 for 7, unless the
            ' property is listed in KeepsSign.
            Check(failures, where & "(True)", $"column holds {other}, read", flagged.GetValue(row, {True}), If(Matches(KeepsSign, where), other, Negate(other)))
        Next
        ' Restoring the accepted value means the row is added with a value its setter allowed.
        row(col) = written
    End Sub

    Private Shared Function IsFlag(ByVal p As PropertyInfo) As Boolean
        Dim pars = p.GetIndexParameters()
        Return pars.Length = 1 AndAlso pars(0).ParameterType Is GetType(Boolean)
    End Function

    Private Shared Function Names(ByVal table As String, ByVal properties As String) As String()
        ' Builds "data set.table.property" names, for example "ds760_005.760_005.RH16_Z", so they
        ' can be matched like the Skipped patterns.
        Return Split(properties).Select(Function(p) $"{table}.{p}").ToArray()
    End Function

    Private Shared Function Matches(ByVal patterns As IEnumerable(Of String), ByVal where As String) As Boolean
        ' The match uses Like, so * and # work as wildcards.
        Return patterns.Any(Function(p) where Like p)
    End Function

    ' Values to try, in order; a parent row property takes the data set's rows of its type.
    Private Shared Function Candidates(ByVal type As Type, ByVal maxLength As Integer, ByVal ds As DataSet) As IEnumerable(Of Object)
        ' A parent-row property is offered the rows of its type already in the data set. It gets
        ' none when its parent table has not been walked yet.
        If type.IsSubclassOf(GetType(DataRow)) Then Return ds.Tables.Cast(Of DataTable).SelectMany(Function(t) t.Rows.Cast(Of Object)).Where(Function(r) type.IsInstanceOfType(r))
        If type Is GetType(String) Then Return Texts.Select(Function(s) CObj(If(maxLength > 0, Left(s, maxLength), s)))
        If type Is GetType(Boolean) Then Return {CObj(True)}
        If type Is GetType(Date) Then Return {CObj(#5/17/2023#)}
        ' Each number is converted to the property's own numeric type, such as 1 to 1S for Short.
        If type.IsPrimitive OrElse type Is GetType(Decimal) Then Return Numbers.Select(Function(n) CTypeDynamic(n, type))
        Return {}
    End Function

    Private Shared Function OtherValue(ByVal value As Object) As Object
        If TypeOf value Is String Then Return "W"
        If TypeOf value Is Boolean Then Return Not CBool(value)
        If TypeOf value Is Date Then Return CDate(value).AddDays(1)
        ' The arithmetic goes through Decimal, so every numeric type gets value + 6: 1 gives 7, 2
        ' gives 8.
        Return CTypeDynamic(CDec(value) + 6, value.GetType())
    End Function

    Private Shared Function Negate(ByVal value As Object) As Object
        If TypeOf value Is String OrElse TypeOf value Is Boolean OrElse TypeOf value Is Date Then Return value
        ' Strings, booleans and dates have no sign and come back unchanged. Numbers are negated
        ' through Decimal, so 7 gives -7.
        Return CTypeDynamic(-CDec(value), value.GetType())
    End Function

    Private Shared Sub Check(ByVal failures As List(Of String), ByVal where As String, ByVal what As String, ByVal got As Object, ByVal want As Object)
        Dim same As Boolean
        Try
            ' The expected value is converted to the type read, so 7 as Integer equals 7L. A
            ' failed conversion leaves same False, and DBNull or Nothing always counts as a
            ' failure.
            same = got IsNot Nothing AndAlso Not IsDBNull(got) AndAlso Object.Equals(got, CTypeDynamic(want, got.GetType()))
        Catch ex As InvalidCastException
        End Try
        If Not same Then failures.Add($"{where}: {what} {If(IsDBNull(got), "DBNull", got)} ({If(got Is Nothing, "Nothing", got.GetType().Name)})")
    End Sub

    Private Shared Function Describe(ByVal ex As Exception) As String
        ' Reflection wraps what the property throws in TargetInvocationException. Unwrapping it
        ' reports the thrower's own type and message.
        While TypeOf ex Is TargetInvocationException AndAlso ex.InnerException IsNot Nothing
            ex = ex.InnerException
        End While
        Return $"{ex.GetType().Name}: {ex.Message}"
    End Function

End Class
