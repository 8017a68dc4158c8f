' Form10 shows thirty-two rich text boxes with a tool strip whose New, Open and Save buttons act
' on all of them at once. New empties every box. Open and Save first show a file dialog. Only when
' the user confirms with OK do they make one LoadFile or SaveFile call per box, each using the
' single chosen path in plain-text mode. The form keeps no state of its own beyond the controls'
' contents and the dialogs' selected file names. A double-click on ComboBox16 writes a fixed
' letter into it, and the other handlers have empty bodies.
Partial Public Class Form10
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' This method has no Handles clause, so it runs only if code registers it with AddHandler. Its
    ''' body is empty either way.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' As with the handler above, there is no Handles clause and no body. Typing in the text box
    ''' reaches nothing here unless the method is attached at run time.
    ''' </summary>
    Private Sub TextBox28_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' This handler resets the form by clearing each box. It does not touch the dialogs, so a later
    ''' Save proposes whatever file name was last chosen.
    ''' </summary>
    Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        ' Assigning an empty string clears the text and any formatting in the box. The thirty-two
        ' assignments are independent, because none of them reads another box, so their order does
        ' not matter.
        Me.RichTextBox1.Text = ""
        Me.RichTextBox2.Text = ""
        Me.RichTextBox3.Text = ""
        Me.RichTextBox4.Text = ""
        Me.RichTextBox5.Text = ""
        Me.RichTextBox6.Text = ""
        Me.RichTextBox7.Text = ""
        Me.RichTextBox8.Text = ""
        Me.RichTextBox9.Text = ""
        Me.RichTextBox10.Text = ""
        Me.RichTextBox11.Text = ""
        Me.RichTextBox12.Text = ""
        Me.RichTextBox13.Text = ""
        Me.RichTextBox14.Text = ""
        Me.RichTextBox15.Text = ""
        Me.RichTextBox16.Text = ""
        Me.RichTextBox17.Text = ""
        Me.RichTextBox18.Text = ""
        Me.RichTextBox19.Text = ""
        Me.RichTextBox20.Text = ""
        Me.RichTextBox21.Text = ""
        Me.RichTextBox22.Text = ""
        Me.RichTextBox23.Text = ""
        Me.RichTextBox24.Text = ""
        Me.RichTextBox25.Text = ""
        Me.RichTextBox26.Text = ""
        Me.RichTextBox27.Text = ""
        Me.RichTextBox28.Text = ""
        Me.RichTextBox29.Text = ""
        Me.RichTextBox30.Text = ""
        Me.RichTextBox31.Text = ""
        Me.RichTextBox32.Text = ""
    End Sub

    ''' <summary>
    ''' There is no Handles clause on this load handler, so opening the form does not run it unless
    ''' it is attached with AddHandler.
    ''' </summary>
    Private Sub Form10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub SaveToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripButton.Click
        ' The Filter value is read as description|pattern pairs, which gives three entries in the
        ' file-type list. It is reassigned on every click, so any filter set on this dialog
        ' elsewhere is replaced here.
        Me.SaveFileDialog1.Filter = "Fast Text Registry Files | *.FTR|Rich Text Files| *.Rtf|Text Files| *.Txt"
        ' Cancelling or closing the dialog returns a result other than OK, so no file is written
        ' in that case.
        If Me.SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            ' Each SaveFile call writes its box's text to the same path and replaces what the file
            ' held before. When the sequence finishes, the file holds only RichTextBox32's text,
            ' so reordering these lines changes which box's text is kept. An exception from any
            ' call is not caught; it ends the handler before the later boxes are written.
            Me.RichTextBox1.SaveFile(Me.SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox2.SaveFile(Me.SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox3.SaveFile(Me.SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox4.SaveFile(Me.SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox5.SaveFile(Me.SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox6.SaveFile(Me.SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox7.SaveFile(Me.SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox8.SaveFile(Me.SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox9.SaveFile(Me.SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox10.SaveFile(Me.SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox11.SaveFile(Me.SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox12.SaveFile(Me.SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox13.SaveFile(Me.SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox14.SaveFile(Me.SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox15.SaveFile(Me.SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox16.SaveFile(Me.SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox17.SaveFile(Me.SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox18.SaveFile(Me.SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox19.SaveFile(Me.SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox20.SaveFile(Me.SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox21.SaveFile(Me.SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox22.SaveFile(Me.SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox23.SaveFile(Me.SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox24.SaveFile(Me.SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox25.SaveFile(Me.SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox26.SaveFile(Me.SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox27.SaveFile(Me.SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox28.SaveFile(Me.SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox29.SaveFile(Me.SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox30.SaveFile(Me.SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox31.SaveFile(Me.SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox32.SaveFile(Me.SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
        End If
    End Sub

    Private Sub OpenToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripButton.Click
        ' This filter gives the same three file patterns as the Save dialog, again as
        ' description|pattern pairs, and it is reassigned on every click.
        Me.OpenFileDialog1.Filter = "Fast Text Regestry Files | *.FTR|Rich Text Files| *.Rtf|Text Files| *.Txt"
        ' Anything other than OK leaves all thirty-two boxes unchanged.
        If Me.OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' Each LoadFile call reads the whole chosen file as plain text and replaces that box's
            ' content. After the sequence, every box shows the same text. If a call throws, for
            ' example on an unreadable file, the boxes already loaded keep the new text and the
            ' later ones keep their old text.
            Me.RichTextBox1.LoadFile(Me.OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox2.LoadFile(Me.OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox3.LoadFile(Me.OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox4.LoadFile(Me.OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox5.LoadFile(Me.OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox6.LoadFile(Me.OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox7.LoadFile(Me.OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox8.LoadFile(Me.OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox9.LoadFile(Me.OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox10.LoadFile(Me.OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox11.LoadFile(Me.OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox12.LoadFile(Me.OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox13.LoadFile(Me.OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox14.LoadFile(Me.OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox15.LoadFile(Me.OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox16.LoadFile(Me.OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox17.LoadFile(Me.OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox18.LoadFile(Me.OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox19.LoadFile(Me.OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox20.LoadFile(Me.OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox21.LoadFile(Me.OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox22.LoadFile(Me.OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox23.LoadFile(Me.OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox24.LoadFile(Me.OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox25.LoadFile(Me.OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox26.LoadFile(Me.OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox27.LoadFile(Me.OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox28.LoadFile(Me.OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox29.LoadFile(Me.OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox30.LoadFile(Me.OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox31.LoadFile(Me.OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            Me.RichTextBox32.LoadFile(Me.OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)
        End If
    End Sub

    ''' <summary>
    ''' This handler runs on a double-click inside ComboBox16 and writes a fixed value into it.
    ''' </summary>
    Private Sub ComboBox16_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBox16.MouseDoubleClick
        ' Setting Text, rather than SelectedIndex, puts the letter in the combo's text without
        ' looking it up by position among the items.
        Me.ComboBox16.Text = "P"
    End Sub

    ''' <summary>
    ''' This handler is wired to ComboBox16 but empty, so choosing an item changes only what the
    ''' combo itself shows.
    ''' </summary>
    Private Sub ComboBox16_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox16.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' No Handles clause and an empty body: this method runs only if it is registered at run time,
    ''' and it does nothing when it does.
    ''' </summary>
    Private Sub ToolStripButton1_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' This handler is attached to the Set menu item's Click event, but its body is empty, so
    ''' choosing that item has no effect.
    ''' </summary>
    Private Sub SetToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SetToolStripMenuItem.Click
    End Sub
End Class
