Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the real FormMain by control name, as a user would: the tabs that hold a control are
''' selected before it is used.
''' </summary>
Friend Module FormDriver

    Function Find(ByVal form As Form, ByVal name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function

    Sub SetValue(ByVal form As Form, ByVal name As String, ByVal value As Decimal)
        CType(Find(form, name), NumericUpDown).Value = value
    End Sub

    ''' <summary>Selects every tab page above the control, so that it is shown.</summary>
    Function Reveal(ByVal form As Form, ByVal name As String) As Control
        Dim c As Control = Find(form, name)
        Dim p As Control = c
        While p IsNot Nothing
            If TypeOf p Is TabPage Then CType(p.Parent, TabControl).SelectedTab = CType(p, TabPage)
            p = p.Parent
        End While
        Application.DoEvents()
        Return c
    End Function

    Sub Press(ByVal form As Form, ByVal name As String)
        CType(Reveal(form, name), Button).PerformClick()
        Application.DoEvents()
    End Sub

    Sub Check(ByVal form As Form, ByVal name As String)
        CType(Reveal(form, name), RadioButton).Checked = True
    End Sub

    ''' <summary>The text of the result view (UCRichText) that a Hitung button put in a tab page.</summary>
    Function Result(ByVal form As Form, ByVal tabPageName As String) As String
        Return Find(form, tabPageName).Controls(0).Controls.Find("txtContent", True)(0).Text
    End Function

    ''' <summary>Clicks a control that has no PerformClick, such as a panel.</summary>
    Sub ClickControl(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, New Object() {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    Function ShowMain() As FormMain
        Dim f As New FormMain()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Closes every form still open, the main window last.</summary>
    Sub CloseAll()
        For i As Integer = Application.OpenForms.Count - 1 To 0 Step -1
            Application.OpenForms(i).Close()
        Next
        Application.DoEvents()
    End Sub

End Module
