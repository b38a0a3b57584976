Imports System.IO
Imports System.Xml
Imports Xunit

Public Class SequenceTests

    ''' <summary>
    ''' Each of two arms (pause 500 and 1500) gets joints with index 0 and 1 and channel index + 4
    ''' (4 and 5); the fourth argument is 700 + pause + index, so 1200 and 1201 for the first arm
    ''' and 2200 and 2201 for the second.
    ''' </summary>
    Private Shared Function SampleSequence() As Sequence
        Dim sequence As New Sequence()
        For Each pause In {500L, 1500L}
            Dim arm = sequence.ArmPositions.AddArmPositionsRow(pause)
            For index = 0L To 1L
                Dim joint = sequence.JointPositions.AddJointPositionsRow(index, CByte(index + 4), 2, 700 + pause + index, 10 * index)
                ' The joint is added first and only then linked to its arm.
                joint.ArmPositionsRow = arm
            Next
        Next
        Return sequence
    End Function

    <Fact>
    Public Sub RecordsArmPositionsWithTheirJoints()
        Dim sequence = SampleSequence()

        Dim second = sequence.ArmPositions(1)
        ' FindByArmPositionID searches by key and must return the same row object that was added.
        Assert.Same(second, sequence.ArmPositions.FindByArmPositionID(second.ArmPositionID))
        Assert.NotEqual(sequence.ArmPositions(0).ArmPositionID, second.ArmPositionID)
        Dim joints = second.GetJointPositionsRows()
        Assert.Equal(2, joints.Length)
        Assert.All(joints, Sub(joint) Assert.Same(second, joint.ArmPositionsRow))
        Assert.Equal(1500L, second.Pause)
        ' The second joint has index 1, so its channel is 1 + 4 = 5; this also shows
        ' GetJointPositionsRows returns joints in the order they were added.
        Assert.Equal(CByte(5), joints(1).Channel)
        Assert.Same(joints(1), sequence.JointPositions.FindByJointPositionID(joints(1).JointPositionID))
    End Sub

    <Fact>
    Public Sub SequenceFileNestsJointsUnderTheirArmPosition()
        Dim original = SampleSequence()
        Dim path = System.IO.Path.GetTempFileName()
        Try
            ' No schema is written, so the document element holds only data elements and every
            ' child can be cast to XmlElement in the loop below.
            original.WriteXml(path)
            Dim document As New XmlDocument()
            document.Load(path)
            For Each arm As XmlElement In document.DocumentElement.ChildNodes
                Assert.Equal("ArmPositions", arm.LocalName)
                ' Each arm element must contain its own two joint elements, so the relation is
                ' written nested.
                Assert.Equal(2, arm.GetElementsByTagName("JointPositions").Count)
            Next

            Dim loaded As New Sequence()
            loaded.ReadXml(path)
            Assert.Equal(2, loaded.ArmPositions.Count)
            For Each arm As Sequence.ArmPositionsRow In original.ArmPositions
                ' Arms are matched by ArmPositionID rather than by position, so the ids must
                ' survive the write and read.
                Dim copy = loaded.ArmPositions.FindByArmPositionID(arm.ArmPositionID)
                Assert.Equal(arm.Pause, copy.Pause)
                Dim joints = arm.GetJointPositionsRows()
                Dim copies = copy.GetJointPositionsRows()
                Assert.Equal(joints.Length, copies.Length)
                For i = 0 To joints.Length - 1
                    ' Whole rows are compared, including the value that links each joint to its
                    ' arm.
                    Assert.Equal(joints(i).ItemArray, copies(i).ItemArray)
                Next
            Next
        Finally
            File.Delete(path)
        End Try
    End Sub

    <Fact>
    Public Sub FindingAnUnknownArmPositionGivesNothing()
        Dim sequence = SampleSequence()
        ' 99 is not the id of either sample arm; the lookup gives Nothing instead of throwing.
        Assert.Null(sequence.ArmPositions.FindByArmPositionID(99))
    End Sub
End Class
