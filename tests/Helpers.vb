Imports System.IO
Imports System.Reflection
Imports System.Runtime.Serialization.Formatters.Binary
Imports Xunit

' Mono's Windows Forms is not safe to use from several threads at once: the test classes run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Helpers

    ''' <summary>Writes the value with the binary formatter and reads it back.</summary>
    Function RoundTrip(Of T)(ByVal value As T) As T
        Dim formatter As New BinaryFormatter()
        Using stream As New MemoryStream()
            formatter.Serialize(stream, value)
            stream.Position = 0
            Return CType(formatter.Deserialize(stream), T)
        End Using
    End Function

    ''' <summary>Every control that the owner's class declares exists and is placed in a parent.</summary>
    Sub AssertEveryDeclaredControlPlaced(ByVal owner As Control)
        Dim declared = owner.GetType().GetProperties(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly).
            Where(Function(p) GetType(Control).IsAssignableFrom(p.PropertyType)).ToList()
        Assert.NotEmpty(declared)
        For Each prop In declared
            Dim ctl = CType(prop.GetValue(owner), Control)
            Assert.True(ctl IsNot Nothing AndAlso ctl.Parent IsNot Nothing, owner.Name & "." & prop.Name & " is not placed")
        Next
    End Sub

End Module
