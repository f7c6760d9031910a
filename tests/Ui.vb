Imports System.Reflection

''' <summary>
''' Drives the program as a user does: through its default form instances, its menus and Pic1's
''' mouse events, answering the modal boxes it opens on the way.
''' </summary>
Module Ui
    Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>The main window, shown (and so loaded) as the program starts it.</summary>
    Function Main() As MDIParent1
        Dim window = MyProject.Forms.MDIParent1
        If Not window.Visible Then window.Show()
        Application.DoEvents()
        Return window
    End Function

    Function Doc() As Form1
        Return MyProject.Forms.Form1
    End Function

    ''' <summary>
    ''' Drops a file holding the picture on the main window, which opens it, after the last
    ''' picture is marked saved.
    ''' </summary>
    Function Open(ByVal picture As Bitmap, Optional ByVal name As String = "dropped.png") As Form1
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), name)
        picture.Save(file)
        isSaved = True
        Dim drop As New DataObject(DataFormats.FileDrop, New String() {file})
        Raise(Main(), "DragDrop", New DragEventArgs(drop, 0, 0, 0, DragDropEffects.Move, DragDropEffects.Move))
        Return Doc()
    End Function

    ''' <summary>File > New with the given size, after the last picture is marked saved.</summary>
    Function NewPicture(ByVal width As Integer, ByVal height As Integer, Optional ByVal transparent As Boolean = False) As Form1
        Main().NewToolStripMenuItem.PerformClick()
        isSaved = True
        With MyProject.Forms.FrmNew
            .TextW.Text = width
            .TextH.Text = height
            .RadioTrans.Checked = transparent
            .RadioWhite.Checked = Not transparent
            .ButOK.PerformClick()
        End With
        Application.DoEvents()
        Return Doc()
    End Function

    Sub Paint(ByVal color As Color, ByVal area As Rectangle)
        Using painter As Graphics = Graphics.FromImage(Doc().Pic1.Image)
            painter.FillRectangle(New SolidBrush(color), area)
        End Using
    End Sub

    Function Pixel(ByVal x As Integer, ByVal y As Integer) As Color
        Return CType(Doc().Pic1.Image, Bitmap).GetPixel(x, y)
    End Function

    ''' <summary>Raises one of Pic1's mouse events: Down, Move, Up, Click or DoubleClick.</summary>
    Sub Mouse(ByVal kind As String, ByVal x As Integer, ByVal y As Integer, Optional ByVal button As MouseButtons = MouseButtons.Left)
        Raise(Doc().Pic1, "Mouse" & kind, New MouseEventArgs(button, 1, x, y, 0))
    End Sub

    ''' <summary>Raises a control's event as the user's action does, through its On... method.</summary>
    Sub Raise(ByVal target As Control, ByVal name As String, ByVal args As EventArgs)
        target.GetType.GetMethod("On" & name, Hidden).Invoke(target, {args})
    End Sub

    Sub Drag(ByVal fromX As Integer, ByVal fromY As Integer, ByVal toX As Integer, ByVal toY As Integer)
        Mouse("Down", fromX, fromY)
        Mouse("Move", toX, toY)
        Mouse("Up", toX, toY)
    End Sub

    ''' <summary>
    ''' Runs the action and answers each modal box it opens with the next reply: a button's
    ''' name for a message box, a path for a file dialog, a colour for the colour dialog, the text
    ''' for an input box. Returns the texts of the message boxes.
    ''' </summary>
    Function Answer(ByVal action As Action, ByVal ParamArray replies() As String) As List(Of String)
        Dim said As New List(Of String)
        Dim answered As Integer = 0
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim box = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
                If box Is Nothing Then Return
                If answered = replies.Length Then
                    ' A box no reply was meant for is closed, so that the test fails, not hangs.
                    said.Add("unexpected: " & box.Text)
                    box.Close()
                    Return
                End If
                Dim reply = replies(answered)
                answered += 1
                If box.GetType.Name = "MessageBoxForm" Then
                    said.Add(box.GetType.GetField("msgbox_text", Hidden).GetValue(box))
                    box.DialogResult = [Enum].Parse(GetType(DialogResult), reply)
                ElseIf box.GetType.Name = "DialogForm" Then
                    Dim dialog = box.GetType.GetField("owner", Hidden).GetValue(box)
                    If TypeOf dialog Is FileDialog Then
                        Field(dialog, "fileNameComboBox").Text = reply
                        Field(dialog, "openSaveButton").PerformClick()
                    Else
                        Field(dialog, "selectedColorPanel").BackColor = Color.FromName(reply)
                        Field(dialog, "okButton").PerformClick()
                    End If
                Else
                    box.Controls.OfType(Of TextBox).First().Text = reply
                    CType(box.AcceptButton, Button).PerformClick()
                End If
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return said
    End Function

    Private Function Field(ByVal owner As Object, ByVal name As String) As Object
        Dim type = owner.GetType
        While type.GetField(name, Hidden) Is Nothing
            type = type.BaseType
        End While
        Return type.GetField(name, Hidden).GetValue(owner)
    End Function
End Module
