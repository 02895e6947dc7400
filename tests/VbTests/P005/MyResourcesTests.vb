Imports System.Reflection
Imports My.Resources

Namespace P005
    Public Class MyResourcesTests
        <Fact>
        Public Sub KeyLooksUpItsTextThroughPropertyAndResourceManager()
            ' The generated property must return the text of its key.
            Assert.Equal("Are you sure, want to delete this record?", MyResources.MSG_are_you_sure_want_to_delete_this_record)
            ' Lookup by raw key through ResourceManager, including a key with a run of
            ' underscores.
            Assert.Equal("Load Orders", MyResources.ResourceManager.GetString("load____orders"))
        End Sub

        <Fact>
        Public Sub EveryPropertyFindsItsText()
            ' Only String-typed properties are taken, which leaves out ResourceManager and
            ' Culture.
            Dim texts As PropertyInfo() = GetType(MyResources).GetProperties(BindingFlags.Public Or BindingFlags.Static).Where(Function(p) p.PropertyType Is GetType(String)).ToArray()
            Assert.NotEmpty(texts)
            ' The names of properties that return Nothing are collected, so a failure lists
            ' exactly which keys are missing.
            Assert.Empty(texts.Where(Function(p) p.GetValue(Nothing) Is Nothing).Select(Function(p) p.Name))
            ' A key that the Designer file continues on the next line, read whole.
            Assert.Equal("This service is not available for this connection please contact your system administrator", MyResources.this_service_is_not_available_for_this_connection_please_contact_your_system_administrator)
        End Sub
    End Class
End Namespace
