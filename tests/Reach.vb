' Reaches Form1's private and Friend members by reflection, as the tests may not change their access.
Module Reach

    Const Flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    Function GetMember(ByVal o As Object, ByVal name As String) As Object
        Dim p As PropertyInfo = o.GetType().GetProperty(name, Flags)
        If p IsNot Nothing Then Return p.GetValue(o, Nothing)
        Return o.GetType().GetField(name, Flags).GetValue(o)
    End Function

    Sub SetField(ByVal o As Object, ByVal name As String, ByVal value As Object)
        o.GetType().GetField(name, Flags).SetValue(o, value)
    End Sub

    Sub CallPrivate(ByVal o As Object, ByVal name As String, ByVal ParamArray args As Object())
        o.GetType().GetMethod(name, Flags).Invoke(o, args)
    End Sub

    ' Clicks a menu item of the form as a user would.
    Sub ClickMenu(ByVal form As Form, ByVal item As String)
        CType(GetMember(form, item), ToolStripMenuItem).PerformClick()
    End Sub

End Module
