' Stands in for the Stimulsoft report engine: the report dictionary of business objects and data sources.
Namespace Stimulsoft.Report.Dictionary

    Public Class StiDictionary

        Private ReadOnly _businessObjects As New List(Of StiBusinessObject)
        Private ReadOnly _dataSources As New List(Of StiDataSource)

        Friend Sub New()
        End Sub

        Friend ReadOnly Property DataSources As List(Of StiDataSource)
            Get
                Return _dataSources
            End Get
        End Property

        ' Drops the data sources and business objects known so far.
        Public Sub Clear()
            _businessObjects.Clear()
            _dataSources.Clear()
        End Sub

        Public Sub SynchronizeBusinessObjects()
            SynchronizeBusinessObjects(1)
        End Sub

        ' Builds one data source per registered business object; its columns are the public readable
        ' properties (of the element type for a collection), nested down to the given number of levels.
        Public Sub SynchronizeBusinessObjects(level As Integer)
            _dataSources.Clear()
            For Each bo In _businessObjects
                Dim source As New StiDataSource With {.Category = bo.Category, .Name = bo.Name}
                If bo.Value IsNot Nothing Then
                    Dim type = bo.Value.GetType()
                    If StiReflection.IsCollection(type) Then type = StiReflection.ElementType(type)
                    source.Columns.AddRange(BuildColumns(type, level))
                End If
                _dataSources.Add(source)
            Next
        End Sub

        Private Shared Function BuildColumns(type As Type, level As Integer) As List(Of StiDataColumn)
            Dim columns As New List(Of StiDataColumn)
            If level < 1 Then Return columns
            For Each prop In StiReflection.ReadableProperties(type)
                Dim column As New StiDataColumn With {.Name = prop.Name, .Type = prop.PropertyType}
                Dim inner = prop.PropertyType
                If StiReflection.IsCollection(inner) Then inner = StiReflection.ElementType(inner)
                If Not inner.IsValueType AndAlso inner IsNot GetType(String) Then
                    column.Columns.AddRange(BuildColumns(inner, level - 1))
                End If
                columns.Add(column)
            Next
            Return columns
        End Function

        ' A later registration under the same name replaces the earlier one.
        Friend Sub AddBusinessObject(category As String, name As String, value As Object)
            _businessObjects.RemoveAll(Function(b) b.Name = name)
            _businessObjects.Add(New StiBusinessObject With {.Category = category, .Name = name, .Value = value})
        End Sub

        Friend Function TryGetBusinessObject(name As String, ByRef value As Object) As Boolean
            Dim found = _businessObjects.Find(Function(b) b.Name = name)
            If found Is Nothing Then Return False
            value = found.Value
            Return True
        End Function
    End Class

    Friend Class StiBusinessObject
        Public Category As String
        Public Name As String
        Public Value As Object
    End Class

    Friend Class StiDataSource
        Public Category As String
        Public Name As String
        Public ReadOnly Columns As New List(Of StiDataColumn)
    End Class

    Friend Class StiDataColumn
        Public Name As String
        Public Type As Type
        Public ReadOnly Columns As New List(Of StiDataColumn)
    End Class
End Namespace
