' Stand-in for the store of hidden strings that the shipped program reads: that store is not to be
' had. It decodes nothing: each IndexToText field of the given type gets a delegate that gives the
' index's own number as text (2361 gives "2361"), never empty and different for each number.
Imports System.Reflection
Imports Callbacks

Namespace Global.Initialization
    Public NotInheritable Class DesignerInitializer
        Public Shared Sub Initialize(ByVal type As Type)
            For Each field As FieldInfo In type.GetFields(BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic)
                If field.FieldType Is GetType(IndexToText) Then
                    field.SetValue(Nothing, New IndexToText(Function(index) index.ToString(Globalization.CultureInfo.InvariantCulture)))
                End If
            Next
        End Sub
    End Class
End Namespace
