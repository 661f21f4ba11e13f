' Tests that a DesignInput with nested DesignResults, arrays and enum members survives a
' BinaryFormatter round trip through memory unchanged. It also fixes the integer values of two
' enum members.
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary

Public Class DesignDataTests
    <Test>
    Public Sub InputWithResultsSurvivesBinaryRoundTrip()
        Dim input As New DesignData.DesignInput With {.profileName = "IPE 200", .Iconn = ConnectionType.Itr,
            .Irinf = JointMethod.Saldato, .customP = {1.5, 2.5}, .freeEnds = {True, False},
            .Results = New DesignData.DesignResults With {.PlasticMoment = 123.4, .n_connVAR = {3, 4}}}
        Dim stream As New MemoryStream()
        Dim formatter As New BinaryFormatter()
        ' Serialize throws if any object in the graph is not marked serializable, so DesignInput
        ' and DesignResults must both be.
        formatter.Serialize(stream, input)
        ' Without rewinding, Deserialize would start reading at the end of the stream.
        stream.Position = 0
        Dim copy As DesignData.DesignInput = formatter.Deserialize(stream)
        Assert.That(copy.profileName, [Is].EqualTo("IPE 200"))
        Assert.That(copy.customP, [Is].EqualTo({1.5, 2.5}))
        Assert.That(copy.freeEnds, [Is].EqualTo({True, False}))
        Assert.That(copy.Results.PlasticMoment, [Is].EqualTo(123.4))
        Assert.That(copy.Results.n_connVAR, [Is].EqualTo({3, 4}))
        Assert.That(CType(copy.Iconn, ConnectionType), [Is].EqualTo(ConnectionType.Itr))
        ' These checks fix the enum's underlying numbers, because serialized data stores them as
        ' numbers.
        Assert.That(CInt(ConnectionType.Sns), [Is].EqualTo(0))
        Assert.That(CInt(JointMethod.Saldato), [Is].EqualTo(copy.Irinf))
        Assert.That(CInt(JointMethod.Incollato), [Is].EqualTo(1))
    End Sub
End Class
