Imports System.Data
Imports System.IO

Module Program

    Sub Main()
        ' Every row below goes into this typed data set, which is written to a file and then read
        ' back into a new instance.
        Dim project As New Project()
        project.Psc.AddPscRow(1, "9600", "COM1")
        Dim shoulder = project.PscChannel.AddPscChannelRow(0, 10, 20, 1, 750, 3, 1250, 250, False, 0, False)
        project.PscChannel.AddPscChannelRow(1, 30, 40, 1, 800, 3, 1200, 300, True, 0, False)
        ' Passing the shoulder row, not an id, links the child channel to the first channel, so
        ' GetPscChildChannelRows on that channel returns it.
        project.PscChildChannel.AddPscChildChannelRow(2, 1, shoulder, 760, 3, 1100, 350, True, 0, False)
        ' The schema is written inline with the data so that the file describes its own tables and
        ' column types.
        project.WriteXml("project.xml", XmlWriteMode.WriteSchema)

        Dim sequence As New Sequence()
        ' This makes two arm positions with pauses 500 and 1500; each gets two joint rows whose
        ' fourth argument comes from that pause (750 and 800 for the first arm, 1750 and 1800 for
        ' the second).
        For Each pause In {500L, 1500L}
            Dim arm = sequence.ArmPositions.AddArmPositionsRow(pause)
            ' The joint is linked to its arm only after it has been added, by setting
            ' ArmPositionsRow on the returned row.
            sequence.JointPositions.AddJointPositionsRow(0, 0, 3, pause + 250, 0).ArmPositionsRow = arm
            sequence.JointPositions.AddJointPositionsRow(1, 1, 3, pause + 300, 100).ArmPositionsRow = arm
        Next
        sequence.WriteXml("sequence.xml", XmlWriteMode.WriteSchema)

        Dim loadedProject As New Project()
        ' The new data set already has its typed tables, so ReadXml fills those tables and the
        ' typed accessors below work on the loaded rows.
        loadedProject.ReadXml("project.xml")
        For Each psc As Project.PscRow In loadedProject.Psc
            Console.WriteLine("Psc {0}: baud {1}, port {2}", psc.PscId, psc.Baud, psc.Port)
        Next
        For Each channel As Project.PscChannelRow In loadedProject.PscChannel
            Console.WriteLine("  channel {0} on Psc {1}: position {2}, min {3}, max {4}, inverse {5}", channel.ChannelId, channel.PscId, channel.Position, channel.Min, channel.Max, channel.Inverse)
            ' The rows are reached through the parent link rebuilt from the file, not by matching
            ' ids by hand.
            For Each child In channel.GetPscChildChannelRows()
                Console.WriteLine("    child channel {0}: position {1}, min {2}, max {3}, inverse {4}", child.ChannelId, child.Position, child.Min, child.Max, child.Inverse)
            Next
        Next

        Dim loadedSequence As New Sequence()
        loadedSequence.ReadXml("sequence.xml")
        For Each arm As Sequence.ArmPositionsRow In loadedSequence.ArmPositions
            Console.WriteLine("Arm position {0}: pause {1}", arm.ArmPositionID, arm.Pause)
            ' Joints are listed under the arm they were linked to before the write.
            For Each joint In arm.GetJointPositionsRows()
                Console.WriteLine("  joint {0}: channel {1}, position {2}, ramp {3}, pause {4}", joint.Index, joint.Channel, joint.Position, joint.Ramp, joint.Pause)
            Next
        Next
    End Sub
End Module
