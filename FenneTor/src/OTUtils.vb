Imports System.Data.EntityClient
Imports System.Data.Objects

''' <summary>
''' Object context for OTModel. The "OTUtils" passed by every constructor is the default container
''' name, so set names like "LookupValues" resolve without a prefix.
''' </summary>
Public Class OTUtils
	Inherits ObjectContext

#Region "Construction"

	''' <summary>
	''' Initializes a new OTUtils object using the connection string found in the 'OTUtils' section of the application configuration file.
	''' </summary>
    Public Sub New()
        MyBase.New("name=OTUtils", "OTUtils")
        ' Related objects load on first access. All three constructors set this, so the context
        ' behaves the same however it is built.
        Me.ContextOptions.LazyLoadingEnabled = True
    End Sub

	''' <summary>
	''' Initialize a new OTUtils object.
	''' </summary>
    Public Sub New(ByVal connectionString As String)
        MyBase.New(connectionString, "OTUtils")
        Me.ContextOptions.LazyLoadingEnabled = True
    End Sub

	''' <summary>
	''' Initialize a new OTUtils object.
	''' </summary>
    Public Sub New(ByVal connection As EntityConnection)
        MyBase.New(connection, "OTUtils")
        Me.ContextOptions.LazyLoadingEnabled = True
    End Sub

#End Region

#Region "ObjectSet Properties"

	''' <summary>
	''' Gets an ObjectSet wrapper used for querying and performing Add and Remove operations involving entities of type LookupValue in the OTModel.
	''' </summary>
    Public ReadOnly Property LookupValues() As ObjectSet(Of LookupValue)
        Get
            If (Me._LookupValues Is Nothing) Then
                ' Created once per context and then reused. The name must match an entity set in
                ' the model, or the call throws.
                Me._LookupValues = MyBase.CreateObjectSet(Of LookupValue)("LookupValues")
            End If
            Return Me._LookupValues
        End Get
    End Property
    Private _LookupValues As ObjectSet(Of LookupValue)


#End Region

#Region "AddTo Methods"

	''' <summary>
	''' Deprecated Method for adding a new object to the LookupValues EntitySet. Consider using the .Add method of the associated ObjectSet&lt;T&gt; property instead.
	''' </summary>
    Public Sub AddToLookupValues(ByVal lookupValue As LookupValue)
        ' The entity is marked Added and is only inserted when SaveChanges runs.
        MyBase.AddObject("LookupValues", lookupValue)
    End Sub

#End Region

End Class
