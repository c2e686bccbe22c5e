' Stand-in for SQL Server's provider manifest: EntityFramework.SqlServer's own, except that it offers no
' LIKE, so that EF6 sends StartsWith/EndsWith/Contains as canonical functions (Effort.EF6 1.1.4
' evaluates LIKE 'a%' as "contains 'a'").
Imports System.Data.Entity.Core.Common
Imports System.Data.Entity.Core.Metadata.Edm
Imports System.Xml

Friend NotInheritable Class NoLikeManifest
    Inherits DbProviderManifest
    Private ReadOnly _sql As DbProviderManifest

    Public Sub New(sql As DbProviderManifest)
        _sql = sql
    End Sub

    ''' <summary>
    ''' SQL Server's own manifest answers True here and supplies an escape character. This one
    ''' answers False and never assigns escapeCharacter.
    ''' </summary>
    Public Overrides Function SupportsEscapingLikeArgument(ByRef escapeCharacter As Char) As Boolean
        Return False
    End Function

    Public Overrides ReadOnly Property NamespaceName As String
        Get
            Return _sql.NamespaceName
        End Get
    End Property

    Public Overrides Function GetStoreTypes() As ReadOnlyCollection(Of PrimitiveType)
        Return _sql.GetStoreTypes()
    End Function

    Public Overrides Function GetStoreFunctions() As ReadOnlyCollection(Of EdmFunction)
        Return _sql.GetStoreFunctions()
    End Function

    Public Overrides Function GetFacetDescriptions(edmType As EdmType) As ReadOnlyCollection(Of FacetDescription)
        Return _sql.GetFacetDescriptions(edmType)
    End Function

    Public Overrides Function GetEdmType(storeType As TypeUsage) As TypeUsage
        Return _sql.GetEdmType(storeType)
    End Function

    Public Overrides Function GetStoreType(edmType As TypeUsage) As TypeUsage
        Return _sql.GetStoreType(edmType)
    End Function

    Protected Overrides Function GetDbInformation(informationType As String) As XmlReader
        Return _sql.GetInformation(informationType)
    End Function
End Class
