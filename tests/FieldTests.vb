Imports Xunit

Public Class FieldTests
    ''' <summary>
    ''' Reflects over the public instance fields of the object's runtime type and demands at least
    ''' one, so a class with no fields fails instead of passing vacuously.
    ''' </summary>
    Private Shared Sub AssertEachFieldHoldsItsName(names As Object)
        Dim fields = names.GetType().GetFields(Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance)
        Assert.NotEmpty(fields)
        For Each field In fields
            Assert.Equal(field.Name, CStr(field.GetValue(names)))
        Next
    End Sub

    <Fact>
    Public Sub ZairyohiNameFieldsHoldTheirNames()
        Dim names As New ZairyohiName()
        AssertEachFieldHoldsItsName(names)
        ' Checks one value against a literal as well, so the test does not rely only on the
        ' reflection loop.
        Assert.Equal("ボーリンググラウト_注入材", names.ボーリンググラウト_注入材)
    End Sub

    <Fact>
    Public Sub UntenTankaNameFieldsHoldTheirNames()
        Dim names As New UntenTankaName()
        AssertEachFieldHoldsItsName(names)
        Assert.Equal("ダンプトラック運転10t", names.ダンプトラック運転10t)
    End Sub
End Class
