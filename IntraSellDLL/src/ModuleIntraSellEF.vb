Imports System.ComponentModel.DataAnnotations
Imports System.ComponentModel.DataAnnotations.Schema
Imports Microsoft.EntityFrameworkCore

Namespace Global.IntraSell_EF
    ''' <summary>
    ''' A document in buchVorgang, keyed by Nummer and Typ.
    ''' </summary>
    <Table("buchVorgang"), PrimaryKey("Nummer", "Typ")>
    Public Class Vorgang
        ''' <summary>
        ''' Nummer and Typ together form the key, so the same Nummer can appear once for each
        ''' document type.
        ''' </summary>
        Public Property Nummer As Integer
        Public Property Typ As String
        ''' <summary>
        ''' The totals are nullable, so a row without them loads as Nothing rather than failing.
        ''' </summary>
        Public Property Summe As Decimal?
        Public Property SummeBrutto As Decimal?
        Public Property SummeMWST As Decimal?
    End Class

    <Table("grArtikel")>
    Public Class Artikel
        <Key>
        Public Property ArtNr As Integer
        Public Property Bezeichnung As String
    End Class
End Namespace

Namespace Global.IntraSell_EF.IntraSell
    ''' <summary>
    ''' OnConfiguring reads GetConnString when the context is first configured, so the context uses
    ''' the connection string that is set at that moment.
    ''' </summary>
    Public Class IntraSellDataContext
        Inherits DbContext

        Public Property Vorgaenge As DbSet(Of Vorgang)
        Public Property Artikeln As DbSet(Of Artikel)

        Protected Overrides Sub OnConfiguring(ByVal optionsBuilder As DbContextOptionsBuilder)
            optionsBuilder.UseMySQL(IntraSell_DLL.FunctionsDB.GetConnString())
        End Sub
    End Class
End Namespace

''' <summary>
''' The program's Entity Framework context, made on first use, on the program's connection string.
''' </summary>
Public Module ModuleIntraSellEF
    Private context As IntraSell_EF.IntraSell.IntraSellDataContext

    Public ReadOnly Property IntraSellContext As IntraSell_EF.IntraSell.IntraSellDataContext
        Get
            ' The context is created on first access and then kept, so every later caller shares
            ' this one instance and the entities it tracks.
            If context Is Nothing Then context = New IntraSell_EF.IntraSell.IntraSellDataContext
            Return context
        End Get
    End Property
End Module
