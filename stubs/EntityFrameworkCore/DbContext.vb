' Stand-in for Entity Framework Core (Microsoft.EntityFrameworkCore) and its MySQL provider, which
' cannot be had for .NET Framework 4.8 here. It holds only what IntraSell_DLL uses: a DbContext
' whose DbSet properties are filled when it is made, DbSet(Of T).Find by key, and SaveChanges of
' the changed properties. Entities map to tables by their attributes ([Table], [Key],
' [PrimaryKey], [Column]); the SQL runs through MySql.Data.
Imports System.ComponentModel.DataAnnotations
Imports System.ComponentModel.DataAnnotations.Schema
Imports System.Reflection
Imports MySql.Data.MySqlClient

Namespace Global.Microsoft.EntityFrameworkCore

    Public Class DbContextOptionsBuilder
        Public Property ConnectionString As String
    End Class

    Public Module MySQLDbContextOptionsExtensions
        <System.Runtime.CompilerServices.Extension>
        Public Function UseMySQL(ByVal optionsBuilder As DbContextOptionsBuilder, ByVal connectionString As String) As DbContextOptionsBuilder
            optionsBuilder.ConnectionString = connectionString
            Return optionsBuilder
        End Function
    End Module

    ''' <summary>
    ''' Names the key properties of an entity with a key of several columns, in key order.
    ''' </summary>
    <AttributeUsage(AttributeTargets.Class)>
    Public NotInheritable Class PrimaryKeyAttribute
        Inherits Attribute
        Public ReadOnly Property PropertyNames As String()
        Public Sub New(ByVal propertyName As String, ParamArray additionalPropertyNames As String())
            PropertyNames = {propertyName}.Concat(additionalPropertyNames).ToArray()
        End Sub
    End Class

    Public Class DbContext
        Implements IDisposable

        Friend ReadOnly Tracked As New List(Of TrackedEntity)
        Private options As DbContextOptionsBuilder

        Protected Sub New()
            For Each p As PropertyInfo In Me.GetType().GetProperties()
                If p.CanWrite AndAlso p.PropertyType.IsGenericType AndAlso p.PropertyType.GetGenericTypeDefinition() Is GetType(DbSet(Of )) Then
                    p.SetValue(Me, Activator.CreateInstance(p.PropertyType, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {Me}, Nothing))
                End If
            Next
        End Sub

        Protected Overridable Sub OnConfiguring(ByVal optionsBuilder As DbContextOptionsBuilder)
        End Sub

        Friend Function OpenConnection() As MySqlConnection
            If options Is Nothing Then
                options = New DbContextOptionsBuilder
                OnConfiguring(options)
            End If
            Dim conn As New MySqlConnection(options.ConnectionString)
            conn.Open()
            Return conn
        End Function

        ''' <summary>
        ''' Writes the properties changed since the entities were loaded, one UPDATE per entity, and
        ''' returns the number of entities written.
        ''' </summary>
        Public Overridable Function SaveChanges() As Integer
            Dim written As Integer = 0
            ' Unlike EF Core, which wraps SaveChanges in a transaction and also writes added and
            ' removed entities, this stub only sends UPDATEs for tracked entities, each on its own
            ' with no transaction.
            Using conn As MySqlConnection = OpenConnection()
                For Each entry As TrackedEntity In Tracked
                    Dim changed = entry.Map.Columns.Where(Function(c) Not Equals(c.Value.GetValue(entry.Entity), entry.Original(c.Key))).ToList()
                    If changed.Count = 0 Then Continue For
                    Dim cmd As New MySqlCommand With {.Connection = conn}
                    Dim sets As New List(Of String)
                    For Each c In changed
                        sets.Add("`" & c.Key & "` = @s" & sets.Count)
                        cmd.Parameters.AddWithValue("s" & (sets.Count - 1), If(c.Value.GetValue(entry.Entity), DBNull.Value))
                    Next
                    cmd.CommandText = "update `" & entry.Map.Table & "` set " & String.Join(", ", sets) & " where " & entry.Map.KeyCondition(cmd, entry.KeyValues)
                    ' An UPDATE that affects no row is simply not counted here, where EF Core
                    ' would throw DbUpdateConcurrencyException.
                    written += If(cmd.ExecuteNonQuery() > 0, 1, 0)
                    For Each c In changed
                        entry.Original(c.Key) = c.Value.GetValue(entry.Entity)
                    Next
                Next
            End Using
            Return written
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            ' Dispose only forgets the tracked entities and leaves the context usable, while a
            ' disposed EF Core context throws ObjectDisposedException on further use.
            Tracked.Clear()
        End Sub
    End Class

    Public Class DbSet(Of TEntity As {Class, New})
        Private ReadOnly context As DbContext
        Private ReadOnly map As New EntityMap(GetType(TEntity))

        Friend Sub New(ByVal context As DbContext)
            Me.context = context
        End Sub

        ''' <summary>
        ''' The entity with these key values, in key order: the one already loaded, else the row read
        ''' from the table, else Nothing.
        ''' </summary>
        Public Overridable Function Find(ParamArray keyValues As Object()) As TEntity
            If keyValues.Length <> map.Keys.Count Then
                Throw New ArgumentException(String.Format("Entity type '{0}' is defined with {1} key properties, but {2} values were passed.", GetType(TEntity).Name, map.Keys.Count, keyValues.Length))
            End If
            For Each entry As TrackedEntity In context.Tracked
                ' Entities are matched on the ToString forms of their key values, so key 5 and key
                ' "5" find the same entity, whereas EF Core compares keys by their typed values.
                If entry.Map.EntityType Is GetType(TEntity) AndAlso entry.KeyValues.SequenceEqual(keyValues.Select(Function(k) CObj(k.ToString()))) Then
                    Return CType(entry.Entity, TEntity)
                End If
            Next
            Using conn As MySqlConnection = context.OpenConnection()
                Dim cmd As New MySqlCommand With {.Connection = conn}
                cmd.CommandText = "select * from `" & map.Table & "` where " & map.KeyCondition(cmd, keyValues) & " limit 1"
                Using reader As MySqlDataReader = cmd.ExecuteReader()
                    If Not reader.Read() Then Return Nothing
                    Dim entity As New TEntity
                    Dim entry As New TrackedEntity With {.Entity = entity, .Map = map, .KeyValues = keyValues.Select(Function(k) CObj(k.ToString())).ToArray()}
                    For i As Integer = 0 To reader.FieldCount - 1
                        Dim column As String = reader.GetName(i)
                        Dim prop As PropertyInfo = map.Column(column)
                        If prop Is Nothing OrElse reader.IsDBNull(i) Then Continue For
                        Dim target As Type = If(Nullable.GetUnderlyingType(prop.PropertyType), prop.PropertyType)
                        prop.SetValue(entity, Convert.ChangeType(reader.GetValue(i), target))
                    Next
                    For Each c In map.Columns
                        entry.Original(c.Key) = c.Value.GetValue(entity)
                    Next
                    context.Tracked.Add(entry)
                    Return entity
                End Using
            End Using
        End Function
    End Class

    Friend Class TrackedEntity
        Public Entity As Object
        Public Map As EntityMap
        Public KeyValues As Object()
        Public ReadOnly Original As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
    End Class

    ''' <summary>
    ''' Table, key columns and mapped properties of an entity type, read from its attributes.
    ''' </summary>
    Friend Class EntityMap
        Public ReadOnly EntityType As Type
        Public ReadOnly Table As String
        Public ReadOnly Keys As New List(Of String)
        Public ReadOnly Columns As New Dictionary(Of String, PropertyInfo)(StringComparer.OrdinalIgnoreCase)

        Public Sub New(ByVal entityType As Type)
            Me.EntityType = entityType
            Dim tableAttribute = entityType.GetCustomAttribute(Of TableAttribute)()
            ' Without [Table] the table takes the entity type's name, while EF Core by convention
            ' uses the DbSet property's name; TableAttribute.Schema is ignored here.
            Table = If(tableAttribute Is Nothing, entityType.Name, tableAttribute.Name)
            For Each p As PropertyInfo In entityType.GetProperties()
                If p.GetCustomAttribute(Of NotMappedAttribute)() IsNot Nothing Then Continue For
                Dim columnAttribute = p.GetCustomAttribute(Of ColumnAttribute)()
                Dim name As String = If(columnAttribute Is Nothing OrElse columnAttribute.Name Is Nothing, p.Name, columnAttribute.Name)
                Columns(name) = p
                If p.GetCustomAttribute(Of KeyAttribute)() IsNot Nothing Then Keys.Add(name)
            Next
            Dim primaryKey = entityType.GetCustomAttribute(Of PrimaryKeyAttribute)()
            If primaryKey IsNot Nothing Then
                Keys.Clear()
                Keys.AddRange(primaryKey.PropertyNames.Select(Function(n) Columns.First(Function(c) c.Value.Name = n).Key))
            End If
            ' Only [Key] or [PrimaryKey] define a key here, while EF Core would also take a
            ' property named Id or <type>Id by convention instead of throwing.
            If Keys.Count = 0 Then
                Throw New InvalidOperationException(String.Format("The entity type '{0}' requires a primary key to be defined.", entityType.Name))
            End If
        End Sub

        Public Function Column(ByVal name As String) As PropertyInfo
            Dim p As PropertyInfo = Nothing
            Columns.TryGetValue(name, p)
            Return p
        End Function

        Public Function KeyCondition(ByVal cmd As MySqlCommand, ByVal keyValues As Object()) As String
            Dim parts As New List(Of String)
            For i As Integer = 0 To Keys.Count - 1
                parts.Add("`" & Keys(i) & "` = @k" & i)
                cmd.Parameters.AddWithValue("k" & i, keyValues(i))
            Next
            Return String.Join(" and ", parts)
        End Function
    End Class
End Namespace
