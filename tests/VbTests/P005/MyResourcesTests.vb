Imports My.Resources

Namespace P005
    Public Class MyResourcesTests
        <Fact>
        Public Sub KeyLooksUpItsTextThroughPropertyAndResourceManager()
            Assert.Equal("Are you sure, want to delete this record?", MyResources.MSG_are_you_sure_want_to_delete_this_record)
            Assert.Equal("Load Orders", MyResources.ResourceManager.GetString("load____orders"))
        End Sub
    End Class
End Namespace
