Option Strict Off
Option Explicit On

''' <summary>
''' Typed DataSet with the table Settings (Key, Value) that ClassSettings reads from and writes to
''' the settings file.
''' </summary>
<Global.System.Serializable(),
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),
 Global.System.Xml.Serialization.XmlRootAttribute("dsSettings")>
Partial Public Class dsSettings
    Inherits Global.System.Data.DataSet

    Private tableSettings As SettingsDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "dsSettings"
        Me.tableSettings = New SettingsDataTable()
        MyBase.Tables.Add(Me.tableSettings)
    End Sub

    Public ReadOnly Property Settings() As SettingsDataTable
        Get
            Return Me.tableSettings
        End Get
    End Property

    <Global.System.Serializable()>
    Partial Public Class SettingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of SettingsRow)

        Private columnKey As Global.System.Data.DataColumn
        Private columnValue As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Settings"
            Me.columnKey = New Global.System.Data.DataColumn("Key", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKey)
            Me.columnValue = New Global.System.Data.DataColumn("Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValue)
        End Sub

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.columnKey = MyBase.Columns("Key")
            Me.columnValue = MyBase.Columns("Value")
        End Sub

        Public ReadOnly Property KeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKey
            End Get
        End Property

        Public ReadOnly Property ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValue
            End Get
        End Property

        Public Function NewSettingsRow() As SettingsRow
            Return CType(Me.NewRow, SettingsRow)
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SettingsDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SettingsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SettingsRow)
        End Function
    End Class

    Partial Public Class SettingsRow
        Inherits Global.System.Data.DataRow

        Private tableSettings As SettingsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSettings = CType(Me.Table, SettingsDataTable)
        End Sub

        Public Property Key() As String
            Get
                Try
                    Return CType(Me(Me.tableSettings.KeyColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Key' in table 'Settings' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSettings.KeyColumn) = value
            End Set
        End Property

        Public Property Value() As String
            Get
                Try
                    Return CType(Me(Me.tableSettings.ValueColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Value' in table 'Settings' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSettings.ValueColumn) = value
            End Set
        End Property
    End Class
End Class
