Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Serialization
Imports Xunit

Public Class ProjectTests

    ''' <summary>
    ''' The sample holds one controller with id 1, two channels and one child channel attached to
    ''' the first channel.
    ''' </summary>
    Private Shared Function SampleProject() As Project
        Dim project As New Project()
        project.Psc.AddPscRow(1, "9600", "COM1")
        Dim shoulder = project.PscChannel.AddPscChannelRow(0, 10, 20, 1, 750, 3, 1250, 250, False, 5, True)
        project.PscChannel.AddPscChannelRow(1, 30, 40, 1, 800, 2, 1200, 300, True, 0, False)
        project.PscChildChannel.AddPscChildChannelRow(2, 1, shoulder, 760, 4, 1100, 350, True, 7, False)
        Return project
    End Function

    ''' <summary>
    ''' Tables are matched by name and compared by row count, column types and every row's values in
    ''' order, then the parent links are checked on the copy itself.
    ''' </summary>
    Private Shared Sub AssertSameProject(expected As Project, actual As Project)
        For Each table As DataTable In expected.Tables
            Dim copy = actual.Tables(table.TableName)
            Assert.Equal(table.Rows.Count, copy.Rows.Count)
            For Each column As DataColumn In table.Columns
                Assert.Equal(column.DataType, copy.Columns(column.ColumnName).DataType)
            Next
            For i = 0 To table.Rows.Count - 1
                ' ItemArray holds all column values, so any key or link value that changed in the
                ' round trip makes the rows unequal.
                Assert.Equal(table.Rows(i).ItemArray, copy.Rows(i).ItemArray)
            Next
        Next
        ' Same checks object identity: the child's parent must resolve to the copy's own first
        ' channel row, not just to an equal one.
        Assert.Same(actual.PscChannel(0), actual.PscChildChannel(0).PscChannelRow)
        Assert.Single(actual.PscChannel(0).GetPscChildChannelRows())
        Assert.Empty(actual.PscChannel(1).GetPscChildChannelRows())
    End Sub

    <Fact>
    Public Sub DescribesControllerChannelsAndChildChannels()
        Dim project = SampleProject()

        Assert.Equal("COM1", project.Psc(0).Port)
        Dim first = project.PscChannel(0)
        Dim second = project.PscChannel(1)
        ' The two channels need different PscChannelId values, or the child's link could not name
        ' just one of them.
        Assert.NotEqual(first.PscChannelId, second.PscChannelId)
        Dim child = Assert.Single(first.GetPscChildChannelRows())
        Assert.Same(project.PscChildChannel(0), child)
        Assert.Same(first, child.PscChannelRow)
        ' The link is kept as the parent's PscChannelId value stored in the child row.
        Assert.Equal(first.PscChannelId, child.PscChannelId)
        ' The value is cast to Short to match the type of Max, so both sides of the comparison
        ' have the same type.
        Assert.Equal(CShort(1100), child.Max)
        Assert.Empty(second.GetPscChildChannelRows())
    End Sub

    <Fact>
    Public Sub ProjectFileKeepsValuesTypesAndLinks()
        Dim original = SampleProject()
        ' GetTempFileName creates an empty file; the Finally block deletes it even when an
        ' assertion fails.
        Dim path = System.IO.Path.GetTempFileName()
        Try
            original.WriteXml(path, XmlWriteMode.WriteSchema)
            Dim loaded As New Project()
            loaded.ReadXml(path)
            AssertSameProject(original, loaded)
        Finally
            File.Delete(path)
        End Try
    End Sub

    <Fact>
    Public Sub XmlSerializerAndBinaryFormatterGiveTheSameProjectBack()
        Dim original = SampleProject()

        ' Both serializers must give back the same rows, column types and parent links as the
        ' original.
        Dim serializer As New XmlSerializer(GetType(Project))
        Dim text As New StringWriter()
        serializer.Serialize(text, original)
        AssertSameProject(original, CType(serializer.Deserialize(New StringReader(text.ToString())), Project))

        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, original)
        ' The stream is rewound because it is left at its end after writing, and reading from
        ' there would find no data.
        stream.Position = 0
        AssertSameProject(original, CType(formatter.Deserialize(stream), Project))
    End Sub

    <Fact>
    Public Sub SecondControllerWithTheSameIdIsRefused()
        Dim project = SampleProject()
        ' The sample already holds a controller with PscId 1, so a second row with that id breaks
        ' the table's unique constraint.
        Assert.Throws(Of ConstraintException)(Sub() project.Psc.AddPscRow(1, "19200", "COM2"))
    End Sub

    <Fact>
    Public Sub ChildChannelWithoutParentIsRefused()
        Dim project As New Project()
        ' NewPscChildChannelRow gives a row that is not yet in the table; only ChannelId is set,
        ' so the parent link stays null and adding the row is refused.
        Dim child = project.PscChildChannel.NewPscChildChannelRow()
        child.ChannelId = 4
        Assert.Throws(Of NoNullAllowedException)(Sub() project.PscChildChannel.AddPscChildChannelRow(child))
    End Sub

    <Fact>
    Public Sub ReadingAValueNeverSetThrowsStrongTypingException()
        Dim project As New Project()
        Dim psc = project.Psc.NewPscRow()
        psc.PscId = 2
        ' Only PscId is set; Baud is left null when the row is added.
        project.Psc.AddPscRow(psc)
        Assert.True(psc.IsBaudNull())
        ' The typed getter throws on a null value rather than returning a default, so callers
        ' should check IsBaudNull first.
        Assert.Throws(Of StrongTypingException)(Function() psc.Baud)
    End Sub
End Class
