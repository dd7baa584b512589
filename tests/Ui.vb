Imports System.Reflection

' Windows Forms keeps one message loop: the tests take their turns.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Drives a dialog as a user would: shows it, presses keys on its controls.</summary>
Module Ui

    ''' <summary>Shows the form and lets its Load and Shown events run.</summary>
    Function Shown(Of T As Form)(ByVal form As T) As T
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Raises KeyPress on the control and gives back the key that its handlers let through.</summary>
    Function Press(ByVal target As Control, ByVal key As Char) As Char
        Dim e As New KeyPressEventArgs(key)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, New Object() {e})
        Return e.KeyChar
    End Function

End Module
