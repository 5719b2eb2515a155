' Stands in for Migrator.Framework: the Migration attribute, the Migration base class, Column and ColumnProperty.
Namespace Migrator.Framework

    ''' <summary>
    ''' Marks a migration class with the version it brings the database to.
    ''' </summary>
    <AttributeUsage(AttributeTargets.Class, AllowMultiple:=False)>
    Public Class MigrationAttribute
        Inherits Attribute

        Public Sub New(ByVal version As Long)
            Me.Version = version
        End Sub

        Public ReadOnly Property Version As Long
    End Class

    ''' <summary>
    ''' Base of every migration: Up moves the schema forward, Down takes it back.
    ''' </summary>
    Public MustInherit Class Migration
        Public Property Database As ITransformationProvider

        Public MustOverride Sub Up()

        Public Overridable Sub Down()
        End Sub
    End Class

    ''' <summary>
    ''' Column options; a column with neither is nullable.
    ''' </summary>
    <Flags()>
    Public Enum ColumnProperty
        None = 0
        Null = 1
        Identity = 2
    End Enum

    ''' <summary>
    ''' One column of an AddTable call.
    ''' </summary>
    Public Class Column
        Public Property Name As String
        Public Property Type As DbType
        Public Property Size As Integer
        Public Property ColumnProperty As ColumnProperty

        Public Sub New(ByVal name As String, ByVal type As DbType)
            Me.New(name, type, 0, ColumnProperty.None)
        End Sub

        Public Sub New(ByVal name As String, ByVal type As DbType, ByVal size As Integer)
            Me.New(name, type, size, ColumnProperty.None)
        End Sub

        Public Sub New(ByVal name As String, ByVal type As DbType, ByVal [property] As ColumnProperty)
            Me.New(name, type, 0, [property])
        End Sub

        Public Sub New(ByVal name As String, ByVal type As DbType, ByVal size As Integer, ByVal [property] As ColumnProperty)
            Me.Name = name
            Me.Type = type
            Me.Size = size
            Me.ColumnProperty = [property]
        End Sub
    End Class

End Namespace
