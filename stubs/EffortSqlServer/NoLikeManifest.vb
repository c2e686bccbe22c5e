' Part of the SQL Server stand-in: SQL Server's provider manifest as Effort needs it (without LIKE).
Imports System.Collections.ObjectModel
Imports System.Data.Common
Imports System.Data.Metadata.Edm
Imports System.Xml

Namespace EffortSqlServer
    ''' <summary>The SqlClient manifest, except that it does not offer LIKE: with LIKE, EF turns StartsWith/EndsWith/Contains
    ''' into LIKE expressions, which Effort 1.1.4 evaluates wrongly (rows that should not match do).</summary>
    Friend NotInheritable Class NoLikeManifest
        Inherits DbProviderManifest
        Private ReadOnly _m As DbProviderManifest
        Public Sub New(inner As DbProviderManifest)
            _m = inner
        End Sub
        Public Overrides ReadOnly Property NamespaceName As String
            Get
                Return _m.NamespaceName
            End Get
        End Property
        Public Overrides Function GetStoreTypes() As ReadOnlyCollection(Of PrimitiveType)
            Return _m.GetStoreTypes()
        End Function
        Public Overrides Function GetStoreFunctions() As ReadOnlyCollection(Of EdmFunction)
            Return _m.GetStoreFunctions()
        End Function
        Public Overrides Function GetFacetDescriptions(edmType As EdmType) As ReadOnlyCollection(Of FacetDescription)
            Return _m.GetFacetDescriptions(edmType)
        End Function
        Public Overrides Function GetEdmType(storeType As TypeUsage) As TypeUsage
            Return _m.GetEdmType(storeType)
        End Function
        Public Overrides Function GetStoreType(edmType As TypeUsage) As TypeUsage
            Return _m.GetStoreType(edmType)
        End Function
        Protected Overrides Function GetDbInformation(informationType As String) As XmlReader
            Return _m.GetInformation(informationType)
        End Function
        Public Overrides Function SupportsEscapingLikeArgument(ByRef escapeCharacter As Char) As Boolean
            Return False
        End Function
    End Class
End Namespace
