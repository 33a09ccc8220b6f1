''' <summary>
''' Base of the name classes: fills each public String field of the object's own type with that
''' field's name, so a class needs only to declare its names.
''' </summary>
Public MustInherit Class BaseFields
    Protected Sub New()
        For Each field In Me.GetType().GetFields(Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance)
            If field.FieldType Is GetType(String) Then field.SetValue(Me, field.Name)
        Next
    End Sub
End Class
