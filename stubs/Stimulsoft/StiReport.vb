' Stands in for the Stimulsoft report engine: loads a plain-text template and fills its {Name.Property.Path} placeholders.
Namespace Stimulsoft.Report

    Public Class StiReport

        Private ReadOnly _dictionary As New Global.Stimulsoft.Report.Dictionary.StiDictionary()
        Private _template As String = ""
        Private _rendered As String = ""

        Public Sub New()
        End Sub

        Public ReadOnly Property Dictionary As Global.Stimulsoft.Report.Dictionary.StiDictionary
            Get
                Return _dictionary
            End Get
        End Property

        ' The template text as loaded (the designer shows it).
        Friend ReadOnly Property TemplateText As String
            Get
                Return _template
            End Get
        End Property

        ' The text produced by the last Render (the viewer shows it).
        Friend ReadOnly Property RenderedText As String
            Get
                Return _rendered
            End Get
        End Property

        ' Reads the whole template as UTF-8 text; the caller keeps and closes the stream.
        Public Sub Load(stream As Stream)
            Using reader As New StreamReader(stream, Encoding.UTF8, True, 4096, True)
                _template = reader.ReadToEnd()
            End Using
        End Sub

        Public Sub RegBusinessObject(category As String, name As String, value As Object)
            _dictionary.AddBusinessObject(category, name, value)
        End Sub

        Public Sub Render()
            Dim output As New List(Of String)
            For Each line In Regex.Split(_template, "\r?\n")
                RenderLine(line, New List(Of KeyValuePair(Of String, Object)), output)
            Next
            _rendered = String.Join(Environment.NewLine, output)
        End Sub

        Private Shared ReadOnly Placeholder As New Regex("\{([^{}]+)\}")

        ' Fills one template line. A placeholder path that reaches a collection not yet bound makes
        ' the line repeat once per item, with that collection (by its path) bound to the item; all
        ' placeholders going through the same path then read from the same item.
        Private Sub RenderLine(line As String, bound As List(Of KeyValuePair(Of String, Object)), output As List(Of String))
            For Each m As Match In Placeholder.Matches(line)
                Dim collectionPath As String = Nothing
                Dim collection As IEnumerable = Nothing
                Evaluate(m.Groups(1).Value, bound, collectionPath, collection)
                If collection IsNot Nothing Then
                    For Each item In collection
                        Dim inner As New List(Of KeyValuePair(Of String, Object))(bound)
                        inner.Add(New KeyValuePair(Of String, Object)(collectionPath, item))
                        RenderLine(line, inner, output)
                    Next
                    Return
                End If
            Next
            output.Add(Placeholder.Replace(line,
                Function(m As Match) As String
                    Dim value = Evaluate(m.Groups(1).Value, bound, Nothing, Nothing)
                    If value Is Nothing Then Return ""
                    Return value.ToString()
                End Function))
        End Sub

        ' Reads a placeholder path. Returns Nothing for a missing value or an unknown name or property.
        ' When the path reaches a collection that is not bound yet, that collection and its path are
        ' handed back through collectionPath/collection instead.
        Private Function Evaluate(path As String, bound As List(Of KeyValuePair(Of String, Object)),
                                  ByRef collectionPath As String, ByRef collection As IEnumerable) As Object
            Dim steps = path.Trim().Split("."c)
            Dim value As Object = Nothing
            Dim prefix As String = ""
            For i = 0 To steps.Length - 1
                Dim stepName = steps(i).Trim()
                If i = 0 Then
                    If Not _dictionary.TryGetBusinessObject(stepName, value) Then Return Nothing
                    prefix = stepName
                Else
                    value = StiReflection.ReadProperty(value, stepName)
                    prefix &= "." & stepName
                End If
                If value Is Nothing Then Return Nothing
                If StiReflection.IsCollection(value.GetType()) Then
                    Dim index = bound.FindIndex(Function(b) b.Key = prefix)
                    If index >= 0 Then
                        value = bound(index).Value
                        If value Is Nothing Then Return Nothing
                    Else
                        collectionPath = prefix
                        collection = DirectCast(value, IEnumerable)
                        Return Nothing
                    End If
                End If
            Next
            Return value
        End Function
    End Class

    ' Reflection helpers shared by the engine, the dictionary and the designer.
    Friend Module StiReflection

        Friend Function IsCollection(type As Type) As Boolean
            Return type IsNot GetType(String) AndAlso GetType(IEnumerable).IsAssignableFrom(type)
        End Function

        ' The element type of a collection type (Object when it cannot be told).
        Friend Function ElementType(type As Type) As Type
            If type.IsArray Then Return type.GetElementType()
            Dim candidates As New List(Of Type)(type.GetInterfaces())
            If type.IsInterface Then candidates.Insert(0, type)
            For Each candidate In candidates
                If candidate.IsGenericType AndAlso candidate.GetGenericTypeDefinition() Is GetType(IEnumerable(Of )) Then
                    Return candidate.GetGenericArguments()(0)
                End If
            Next
            Return GetType(Object)
        End Function

        ' Public readable instance properties without index parameters.
        Friend Function ReadableProperties(type As Type) As List(Of PropertyInfo)
            Dim result As New List(Of PropertyInfo)
            For Each prop In type.GetProperties(BindingFlags.Public Or BindingFlags.Instance)
                If prop.CanRead AndAlso prop.GetGetMethod() IsNot Nothing AndAlso prop.GetIndexParameters().Length = 0 AndAlso
                   Not result.Exists(Function(p) p.Name = prop.Name) Then
                    result.Add(prop)
                End If
            Next
            Return result
        End Function

        Friend Function ReadProperty(target As Object, name As String) As Object
            Dim prop = ReadableProperties(target.GetType()).Find(Function(p) p.Name = name)
            If prop Is Nothing Then Return Nothing
            Return prop.GetValue(target, Nothing)
        End Function

        Friend Function TypeName(type As Type) As String
            If Not type.IsGenericType Then Return type.Name
            Dim baseName = type.Name
            Dim tick = baseName.IndexOf("`"c)
            If tick >= 0 Then baseName = baseName.Substring(0, tick)
            Dim args As New List(Of String)
            For Each arg In type.GetGenericArguments()
                args.Add(TypeName(arg))
            Next
            Return baseName & "(Of " & String.Join(", ", args) & ")"
        End Function
    End Module
End Namespace
