Imports System.IO

''' <summary>
''' Drives the program's windows as a user does: clicks, typed text, and the modal windows they open.
''' </summary>
Module Ui
    Public ReadOnly ConfigFile As String = Path.Combine(Application.StartupPath, "CodeConfig.xml")

    ''' <summary>
    ''' Acts on the next modal window (a dialog or a message box) once it is open, from a timer that its own loop runs.
    ''' </summary>
    Public Sub OnModal(ByVal act As Action(Of Form))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.Modal Then
                                           timer.Stop()
                                           act(f)
                                           Return
                                       End If
                                   Next
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>
    ''' The text of the message box that act opens, read from Mono's message box window, which is then closed.
    ''' </summary>
    Public Function Message(ByVal act As Action) As String
        Dim text As String = Nothing
        OnModal(Sub(box)
                    text = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
                    box.Close()
                End Sub)
        act()
        Return text
    End Function

    ''' <summary>
    ''' What the printer was sent while act ran: the report stand-in writes a line a print job.
    ''' </summary>
    Public Function Printed(ByVal act As Action) As String
        Dim saved As TextWriter = Console.Out
        Dim out As New StringWriter
        Console.SetOut(out)
        Try
            act()
        Finally
            Console.SetOut(saved)
        End Try
        Return out.ToString()
    End Function

    Public Function Find(ByVal form As Form, ByVal name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function

    Public Sub Click(ByVal form As Form, ByVal name As String)
        CType(Find(form, name), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' A menu item by name, on the menu bar or in one of its menus.
    ''' </summary>
    Public Function Item(ByVal form As Form, ByVal name As String) As ToolStripItem
        Dim items As List(Of ToolStripItem) = form.MainMenuStrip.Items.Cast(Of ToolStripItem)().ToList()
        items.AddRange(items.OfType(Of ToolStripMenuItem)().SelectMany(Function(menu) menu.DropDownItems.Cast(Of ToolStripItem)()).ToList())
        Return items.First(Function(i) i.Name = name)
    End Function
End Module
