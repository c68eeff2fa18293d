' Each test shows the program's own Form1 and works on the controls it holds, looked up by name.
Public Class Form1Tests

    ''' <summary>
    ''' Showing the form and then pumping the message queue once lets the controls be created and
    ''' shown before any assertion reads them. The caller owns the returned form and disposes it
    ''' through Using.
    ''' </summary>
    Private Shared Function ShownForm() As Form1
        Dim form As New Form1()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    <Fact>
    Public Sub StartShowsTheMenuBesideTheRedControl()
        Using form As Form1 = ShownForm()
            Assert.True(form.Controls("RightClickDropDown").Visible)
            Assert.True(form.Controls("UserControl11").Visible)
            ' The control starts red, and the click test below relies on that.
            Assert.Equal(Color.Red, form.Controls("UserControl11").BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub FirstOpensTheNestedMenu()
        Using form As Form1 = ShownForm()
            Dim menu As MenuStrip = CType(form.Controls("RightClickDropDown"), MenuStrip)
            Dim first As ToolStripMenuItem = CType(menu.Items("FirstToolStripMenuItem"), ToolStripMenuItem)
            ' An open menu left behind would take the next test's form with it under Mono.
            Try
                first.ShowDropDown()
                Assert.True(first.DropDown.Visible)
                ' The two nested items are compared in order, so a reordered menu fails here even
                ' with the same texts.
                Assert.Equal({"Second", "Third"}, From item As ToolStripItem In first.DropDownItems Select item.Text)
                Dim third As ToolStripMenuItem = CType(first.DropDownItems("ThirdToolStripMenuItem"), ToolStripMenuItem)
                third.ShowDropDown()
                ' The item is taken by index, so it must stay first under Third.
                Dim thirdFirst As ToolStripMenuItem = CType(third.DropDownItems(0), ToolStripMenuItem)
                Assert.Equal("Third First", thirdFirst.Text)
                thirdFirst.ShowDropDown()
                Assert.True(thirdFirst.DropDown.Visible)
                Assert.Equal("Third First First", thirdFirst.DropDownItems(0).Text)
            Finally
                ' This call sits in Finally, so it runs even when an assertion above throws.
                first.HideDropDown()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub RightClickTurnsTheControlBlackAndLeftClickLeavesItRed()
        Using form As Form1 = ShownForm()
            Dim control As Control = form.Controls("UserControl11")
            ' OnMouseClick is protected, so it is reached through reflection. Invoking the base
            ' method still dispatches to the control's own override, which stands in for a real
            ' mouse click.
            Dim onMouseClick As MethodInfo = GetType(Control).GetMethod("OnMouseClick", BindingFlags.Instance Or BindingFlags.NonPublic)
            ' The left click goes first, while the control is still red, so that red after it
            ' shows the left button changed nothing.
            onMouseClick.Invoke(control, {New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0)})
            Assert.Equal(Color.Red, control.BackColor)
            onMouseClick.Invoke(control, {New MouseEventArgs(MouseButtons.Right, 1, 10, 10, 0)})
            Assert.Equal(Color.Black, control.BackColor)
        End Using
    End Sub

End Class
