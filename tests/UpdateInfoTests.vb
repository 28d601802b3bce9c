''' <summary>
''' Read wraps each test's child elements in an UpdateInfo root in the namespace the serializer
''' expects, so each test supplies only the fields it needs.
''' </summary>
Public Class UpdateInfoTests
    Private Shared Function Read(elements As String) As UpdateInfo
        ' The root's xmlns must match the serializer's default namespace, or deserialization
        ' fails.
        Return New XmlSerializer(GetType(UpdateInfo), "http://tempuri.org/").Deserialize(New StringReader("<UpdateInfo xmlns=""http://tempuri.org/"">" & elements & "</UpdateInfo>"))
    End Function

    <Fact>
    Public Sub ReadsFullReply()
        Dim info = Read("<Url>http://localhost/app.zip</Url><IsAvailable>true</IsAvailable><newVersion>2.1</newVersion>")
        Assert.Equal("http://localhost/app.zip", info.Url)
        Assert.True(info.IsAvailable)
        Assert.Equal("2.1", info.newVersion)
    End Sub

    <Fact>
    Public Sub MissingIsAvailableStaysFalse()
        ' With IsAvailable absent, the test expects the Boolean to stay False while newVersion
        ' still parses.
        Dim info = Read("<newVersion>2.1</newVersion>")
        Assert.False(info.IsAvailable)
        Assert.Equal("2.1", info.newVersion)
    End Sub
End Class
