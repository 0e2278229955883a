Imports Microsoft.VisualBasic
Imports Microsoft.Win32

Partial Public Class Form1

    ''' <summary>
    ''' Each menu handler copies its own item's caption, so the phrase on the clipboard is always
    ''' exactly the text shown in the menu. Editing a caption in the designer changes what gets
    ''' copied, and no separate table of phrases needs updating.
    ''' </summary>
    Private Sub MenuItem19a2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem19a2.Click
        ' The caption copied here was set by Timer1_Tick from list(19, 2), the second stored line
        ' after the nineteenth heading in data.dat, already trimmed. The Text property keeps any
        ' "&" that the menu hides when it draws the item, so the clipboard receives the line as
        ' stored, ampersand included.
        Clipboard.SetDataObject(MenuItem19a2.Text)
    End Sub
    Private Sub MenuItem19a3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem19a3.Click
        ' SetDataObject with only the data argument places the text without asking the clipboard
        ' to keep it, so the copied line may be cleared from the clipboard once this program
        ' exits.
        Clipboard.SetDataObject(MenuItem19a3.Text)
    End Sub
    Private Sub MenuItem19a4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem19a4.Click
        ' SetDataObject raises ExternalException when the clipboard cannot be opened, for example
        ' while another program holds it, and nothing in these handlers catches it.
        Clipboard.SetDataObject(MenuItem19a4.Text)
    End Sub
    Private Sub MenuItem19a5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem19a5.Click
        ' Captions are fixed for the session. Timer1_Tick fills them once and then disables its
        ' timer, so edits made in TextBox1 reach these items only after Button1 saves data.dat and
        ' the program is started again.
        Clipboard.SetDataObject(MenuItem19a5.Text)
    End Sub
    Private Sub MenuItem19a6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem19a6.Click
        Clipboard.SetDataObject(MenuItem19a6.Text)
    End Sub
    Private Sub MenuItem19a7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem19a7.Click
        Clipboard.SetDataObject(MenuItem19a7.Text)
    End Sub
    Private Sub MenuItem19a8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem19a8.Click
        Clipboard.SetDataObject(MenuItem19a8.Text)
    End Sub
    Private Sub MenuItem19a9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem19a9.Click
        Clipboard.SetDataObject(MenuItem19a9.Text)
    End Sub
    Private Sub MenuItem19a10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem19a10.Click
        ' This item copies slot 10, the highest slot Timer1_Tick assigns to a caption. An eleventh
        ' line under the nineteenth heading is kept in list, but no handler here can copy it.
        Clipboard.SetDataObject(MenuItem19a10.Text)
    End Sub


    ''' <summary>
    ''' Same pattern as the group above: one handler per menu item, each wired by its Handles
    ''' clause. Renaming a menu item in the designer requires renaming the name after Handles, or
    ''' the item stops copying.
    ''' </summary>
    Private Sub MenuItem20a1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem20a1.Click
        ' MenuItem20aK copies list(20, K). For example, if the twentieth line containing the
        ' diamond is followed by the lines "alpha" and "beta", MenuItem20a1 copies "alpha" and
        ' MenuItem20a2 copies "beta".
        Clipboard.SetDataObject(MenuItem20a1.Text)
    End Sub
    Private Sub MenuItem20a2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem20a2.Click
        Clipboard.SetDataObject(MenuItem20a2.Text)
    End Sub
    Private Sub MenuItem20a3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem20a3.Click
        Clipboard.SetDataObject(MenuItem20a3.Text)
    End Sub
    Private Sub MenuItem20a4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem20a4.Click
        Clipboard.SetDataObject(MenuItem20a4.Text)
    End Sub
    Private Sub MenuItem20a5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem20a5.Click
        Clipboard.SetDataObject(MenuItem20a5.Text)
    End Sub
    Private Sub MenuItem20a6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem20a6.Click
        Clipboard.SetDataObject(MenuItem20a6.Text)
    End Sub
    Private Sub MenuItem20a7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem20a7.Click
        Clipboard.SetDataObject(MenuItem20a7.Text)
    End Sub
    Private Sub MenuItem20a8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem20a8.Click
        Clipboard.SetDataObject(MenuItem20a8.Text)
    End Sub
    Private Sub MenuItem20a9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem20a9.Click
        Clipboard.SetDataObject(MenuItem20a9.Text)
    End Sub
    Private Sub MenuItem20a10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem20a10.Click
        Clipboard.SetDataObject(MenuItem20a10.Text)
    End Sub

    ''' <summary>
    ''' Each group holds ten items numbered a1 to a10. Adding an eleventh item to a menu needs its
    ''' own handler here, because no shared handler dispatches on the sender.
    ''' </summary>
    Private Sub MenuItem21a1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem21a1.Click
        ' Timer1_Tick makes an entry visible only for a non-empty trimmed slot, so an item it
        ' shows in this group never copies an empty string, and never copies leading or trailing
        ' spaces.
        Clipboard.SetDataObject(MenuItem21a1.Text)
    End Sub
    Private Sub MenuItem21a2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem21a2.Click
        Clipboard.SetDataObject(MenuItem21a2.Text)
    End Sub
    Private Sub MenuItem21a3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem21a3.Click
        Clipboard.SetDataObject(MenuItem21a3.Text)
    End Sub
    Private Sub MenuItem21a4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem21a4.Click
        Clipboard.SetDataObject(MenuItem21a4.Text)
    End Sub
    Private Sub MenuItem21a5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem21a5.Click
        Clipboard.SetDataObject(MenuItem21a5.Text)
    End Sub
    Private Sub MenuItem21a6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem21a6.Click
        Clipboard.SetDataObject(MenuItem21a6.Text)
    End Sub
    Private Sub MenuItem21a7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem21a7.Click
        Clipboard.SetDataObject(MenuItem21a7.Text)
    End Sub
    Private Sub MenuItem21a8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem21a8.Click
        Clipboard.SetDataObject(MenuItem21a8.Text)
    End Sub
    Private Sub MenuItem21a9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem21a9.Click
        Clipboard.SetDataObject(MenuItem21a9.Text)
    End Sub
    Private Sub MenuItem21a10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem21a10.Click
        Clipboard.SetDataObject(MenuItem21a10.Text)
    End Sub

    ''' <summary>
    ''' Each copy replaces the clipboard's previous content rather than adding to it. Choosing two
    ''' entries one after the other therefore leaves only the second on the clipboard.
    ''' </summary>
    Private Sub MenuItem22a1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem22a1.Click
        Clipboard.SetDataObject(MenuItem22a1.Text)
    End Sub
    Private Sub MenuItem22a2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem22a2.Click
        Clipboard.SetDataObject(MenuItem22a2.Text)
    End Sub
    Private Sub MenuItem22a3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem22a3.Click
        Clipboard.SetDataObject(MenuItem22a3.Text)
    End Sub
    Private Sub MenuItem22a4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem22a4.Click
        Clipboard.SetDataObject(MenuItem22a4.Text)
    End Sub
    Private Sub MenuItem22a5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem22a5.Click
        Clipboard.SetDataObject(MenuItem22a5.Text)
    End Sub
    Private Sub MenuItem22a6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem22a6.Click
        Clipboard.SetDataObject(MenuItem22a6.Text)
    End Sub
    Private Sub MenuItem22a7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem22a7.Click
        Clipboard.SetDataObject(MenuItem22a7.Text)
    End Sub
    Private Sub MenuItem22a8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem22a8.Click
        Clipboard.SetDataObject(MenuItem22a8.Text)
    End Sub
    Private Sub MenuItem22a9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem22a9.Click
        Clipboard.SetDataObject(MenuItem22a9.Text)
    End Sub
    Private Sub MenuItem22a10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem22a10.Click
        Clipboard.SetDataObject(MenuItem22a10.Text)
    End Sub


    ''' <summary>
    ''' Unlike the section caption on MenuItem23, which loses its last character, these entry
    ''' captions are the stored lines unchanged. The copied text therefore matches the line in
    ''' data.dat apart from trimmed leading and trailing spaces.
    ''' </summary>
    Private Sub MenuItem23a1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem23a1.Click
        Clipboard.SetDataObject(MenuItem23a1.Text)
    End Sub
    Private Sub MenuItem23a2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem23a2.Click
        Clipboard.SetDataObject(MenuItem23a2.Text)
    End Sub
    Private Sub MenuItem23a3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem23a3.Click
        Clipboard.SetDataObject(MenuItem23a3.Text)
    End Sub
    Private Sub MenuItem23a4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem23a4.Click
        Clipboard.SetDataObject(MenuItem23a4.Text)
    End Sub
    Private Sub MenuItem23a5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem23a5.Click
        Clipboard.SetDataObject(MenuItem23a5.Text)
    End Sub
    Private Sub MenuItem23a6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem23a6.Click
        Clipboard.SetDataObject(MenuItem23a6.Text)
    End Sub
    Private Sub MenuItem23a7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem23a7.Click
        Clipboard.SetDataObject(MenuItem23a7.Text)
    End Sub
    Private Sub MenuItem23a8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem23a8.Click
        Clipboard.SetDataObject(MenuItem23a8.Text)
    End Sub
    Private Sub MenuItem23a9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem23a9.Click
        Clipboard.SetDataObject(MenuItem23a9.Text)
    End Sub
    Private Sub MenuItem23a10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem23a10.Click
        Clipboard.SetDataObject(MenuItem23a10.Text)
    End Sub


    ''' <summary>
    ''' Each handler reads its own control by name and ignores sender. Adding a second item to this
    ''' Handles clause would still copy MenuItem24a1's caption, not the caption of the item that was
    ''' clicked.
    ''' </summary>
    Private Sub MenuItem24a1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem24a1.Click
        Clipboard.SetDataObject(MenuItem24a1.Text)
    End Sub
    Private Sub MenuItem24a2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem24a2.Click
        Clipboard.SetDataObject(MenuItem24a2.Text)
    End Sub
    Private Sub MenuItem24a3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem24a3.Click
        Clipboard.SetDataObject(MenuItem24a3.Text)
    End Sub
    Private Sub MenuItem24a4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem24a4.Click
        Clipboard.SetDataObject(MenuItem24a4.Text)
    End Sub
    Private Sub MenuItem24a5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem24a5.Click
        Clipboard.SetDataObject(MenuItem24a5.Text)
    End Sub
    Private Sub MenuItem24a6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem24a6.Click
        Clipboard.SetDataObject(MenuItem24a6.Text)
    End Sub
    Private Sub MenuItem24a7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem24a7.Click
        Clipboard.SetDataObject(MenuItem24a7.Text)
    End Sub
    Private Sub MenuItem24a8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem24a8.Click
        Clipboard.SetDataObject(MenuItem24a8.Text)
    End Sub
    Private Sub MenuItem24a9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem24a9.Click
        Clipboard.SetDataObject(MenuItem24a9.Text)
    End Sub
    Private Sub MenuItem24a10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem24a10.Click
        Clipboard.SetDataObject(MenuItem24a10.Text)
    End Sub

    ''' <summary>
    ''' No line break is appended to the caption, so pasting the copied text leaves the cursor
    ''' directly after it on the same line.
    ''' </summary>
    Private Sub MenuItem25a1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem25a1.Click
        Clipboard.SetDataObject(MenuItem25a1.Text)
    End Sub
    Private Sub MenuItem25a2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem25a2.Click
        Clipboard.SetDataObject(MenuItem25a2.Text)
    End Sub
    Private Sub MenuItem25a3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem25a3.Click
        Clipboard.SetDataObject(MenuItem25a3.Text)
    End Sub
    Private Sub MenuItem25a4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem25a4.Click
        Clipboard.SetDataObject(MenuItem25a4.Text)
    End Sub
    Private Sub MenuItem25a5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem25a5.Click
        Clipboard.SetDataObject(MenuItem25a5.Text)
    End Sub
    Private Sub MenuItem25a6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem25a6.Click
        Clipboard.SetDataObject(MenuItem25a6.Text)
    End Sub
    Private Sub MenuItem25a7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem25a7.Click
        Clipboard.SetDataObject(MenuItem25a7.Text)
    End Sub
    Private Sub MenuItem25a8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem25a8.Click
        Clipboard.SetDataObject(MenuItem25a8.Text)
    End Sub
    Private Sub MenuItem25a9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem25a9.Click
        Clipboard.SetDataObject(MenuItem25a9.Text)
    End Sub
    Private Sub MenuItem25a10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem25a10.Click
        Clipboard.SetDataObject(MenuItem25a10.Text)
    End Sub

    ''' <summary>
    ''' A heading followed at once by the next heading leaves all ten slots of its row empty. The
    ''' section item MenuItem26 can then be shown while none of these entries is.
    ''' </summary>
    Private Sub MenuItem26a1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem26a1.Click
        Clipboard.SetDataObject(MenuItem26a1.Text)
    End Sub
    Private Sub MenuItem26a2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem26a2.Click
        Clipboard.SetDataObject(MenuItem26a2.Text)
    End Sub
    Private Sub MenuItem26a3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem26a3.Click
        Clipboard.SetDataObject(MenuItem26a3.Text)
    End Sub
    Private Sub MenuItem26a4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem26a4.Click
        Clipboard.SetDataObject(MenuItem26a4.Text)
    End Sub
    Private Sub MenuItem26a5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem26a5.Click
        Clipboard.SetDataObject(MenuItem26a5.Text)
    End Sub
    Private Sub MenuItem26a6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem26a6.Click
        Clipboard.SetDataObject(MenuItem26a6.Text)
    End Sub
    Private Sub MenuItem26a7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem26a7.Click
        Clipboard.SetDataObject(MenuItem26a7.Text)
    End Sub
    Private Sub MenuItem26a8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem26a8.Click
        Clipboard.SetDataObject(MenuItem26a8.Text)
    End Sub
    Private Sub MenuItem26a9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem26a9.Click
        Clipboard.SetDataObject(MenuItem26a9.Text)
    End Sub
    Private Sub MenuItem26a10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem26a10.Click
        Clipboard.SetDataObject(MenuItem26a10.Text)
    End Sub

    ''' <summary>
    ''' If data.dat holds fewer than 27 headings, list(27, K) is never filled, Timer1_Tick shows no
    ''' item of this group, and these handlers cannot be reached from the menu.
    ''' </summary>
    Private Sub MenuItem27a1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem27a1.Click
        Clipboard.SetDataObject(MenuItem27a1.Text)
    End Sub
    Private Sub MenuItem27a2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem27a2.Click
        Clipboard.SetDataObject(MenuItem27a2.Text)
    End Sub
    Private Sub MenuItem27a3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem27a3.Click
        Clipboard.SetDataObject(MenuItem27a3.Text)
    End Sub
    Private Sub MenuItem27a4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem27a4.Click
        Clipboard.SetDataObject(MenuItem27a4.Text)
    End Sub
    Private Sub MenuItem27a5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem27a5.Click
        Clipboard.SetDataObject(MenuItem27a5.Text)
    End Sub
    Private Sub MenuItem27a6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem27a6.Click
        Clipboard.SetDataObject(MenuItem27a6.Text)
    End Sub
    Private Sub MenuItem27a7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem27a7.Click
        Clipboard.SetDataObject(MenuItem27a7.Text)
    End Sub
    Private Sub MenuItem27a8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem27a8.Click
        Clipboard.SetDataObject(MenuItem27a8.Text)
    End Sub
    Private Sub MenuItem27a9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem27a9.Click
        Clipboard.SetDataObject(MenuItem27a9.Text)
    End Sub
    Private Sub MenuItem27a10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem27a10.Click
        Clipboard.SetDataObject(MenuItem27a10.Text)
    End Sub

    ''' <summary>
    ''' Sections with identical lines still produce separate items. Nothing removes duplicates, and
    ''' each item copies only its own caption.
    ''' </summary>
    Private Sub MenuItem28a1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem28a1.Click
        Clipboard.SetDataObject(MenuItem28a1.Text)
    End Sub
    Private Sub MenuItem28a2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem28a2.Click
        Clipboard.SetDataObject(MenuItem28a2.Text)
    End Sub
    Private Sub MenuItem28a3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem28a3.Click
        Clipboard.SetDataObject(MenuItem28a3.Text)
    End Sub
    Private Sub MenuItem28a4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem28a4.Click
        Clipboard.SetDataObject(MenuItem28a4.Text)
    End Sub
    Private Sub MenuItem28a5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem28a5.Click
        Clipboard.SetDataObject(MenuItem28a5.Text)
    End Sub
    Private Sub MenuItem28a6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem28a6.Click
        Clipboard.SetDataObject(MenuItem28a6.Text)
    End Sub
    Private Sub MenuItem28a7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem28a7.Click
        Clipboard.SetDataObject(MenuItem28a7.Text)
    End Sub
    Private Sub MenuItem28a8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem28a8.Click
        Clipboard.SetDataObject(MenuItem28a8.Text)
    End Sub
    Private Sub MenuItem28a9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem28a9.Click
        Clipboard.SetDataObject(MenuItem28a9.Text)
    End Sub
    Private Sub MenuItem28a10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem28a10.Click
        Clipboard.SetDataObject(MenuItem28a10.Text)
    End Sub

    Private Sub MenuItem29a1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem29a1.Click
        Clipboard.SetDataObject(MenuItem29a1.Text)
    End Sub
    Private Sub MenuItem29a2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem29a2.Click
        Clipboard.SetDataObject(MenuItem29a2.Text)
    End Sub
    Private Sub MenuItem29a3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem29a3.Click
        Clipboard.SetDataObject(MenuItem29a3.Text)
    End Sub
    Private Sub MenuItem29a4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem29a4.Click
        Clipboard.SetDataObject(MenuItem29a4.Text)
    End Sub
    Private Sub MenuItem29a5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem29a5.Click
        Clipboard.SetDataObject(MenuItem29a5.Text)
    End Sub
    Private Sub MenuItem29a6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem29a6.Click
        Clipboard.SetDataObject(MenuItem29a6.Text)
    End Sub
    Private Sub MenuItem29a7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem29a7.Click
        Clipboard.SetDataObject(MenuItem29a7.Text)
    End Sub
    Private Sub MenuItem29a8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem29a8.Click
        Clipboard.SetDataObject(MenuItem29a8.Text)
    End Sub
    Private Sub MenuItem29a9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem29a9.Click
        Clipboard.SetDataObject(MenuItem29a9.Text)
    End Sub
    Private Sub MenuItem29a10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem29a10.Click
        Clipboard.SetDataObject(MenuItem29a10.Text)
    End Sub

    ''' <summary>
    ''' MenuItem30 is the last group. Headings from the thirty-first on are parsed into list, but
    ''' they have no section item and no entries to copy from.
    ''' </summary>
    Private Sub MenuItem30a1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem30a1.Click
        Clipboard.SetDataObject(MenuItem30a1.Text)
    End Sub
    Private Sub MenuItem30a2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem30a2.Click
        Clipboard.SetDataObject(MenuItem30a2.Text)
    End Sub
    Private Sub MenuItem30a3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem30a3.Click
        Clipboard.SetDataObject(MenuItem30a3.Text)
    End Sub
    Private Sub MenuItem30a4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem30a4.Click
        Clipboard.SetDataObject(MenuItem30a4.Text)
    End Sub
    Private Sub MenuItem30a5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem30a5.Click
        Clipboard.SetDataObject(MenuItem30a5.Text)
    End Sub
    Private Sub MenuItem30a6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem30a6.Click
        Clipboard.SetDataObject(MenuItem30a6.Text)
    End Sub
    Private Sub MenuItem30a7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem30a7.Click
        Clipboard.SetDataObject(MenuItem30a7.Text)
    End Sub
    Private Sub MenuItem30a8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem30a8.Click
        Clipboard.SetDataObject(MenuItem30a8.Text)
    End Sub
    Private Sub MenuItem30a9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem30a9.Click
        Clipboard.SetDataObject(MenuItem30a9.Text)
    End Sub
    Private Sub MenuItem30a10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem30a10.Click
        Clipboard.SetDataObject(MenuItem30a10.Text)
    End Sub

    ''' <summary>
    ''' Process.Start hands the address to the shell, which opens it with the default handler,
    ''' normally the browser. It throws if no handler for the scheme is registered, and nothing here
    ''' catches that.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox1.Click
        ' The address is fixed in the code. Each click hands it to the shell again. The returned
        ' Process object is ignored, so the form neither waits for the browser nor tracks it.
        Process.Start("http://homepage.example")
    End Sub

    ''' <summary>
    ''' Switches the form into registration mode. The picture and this button give way to the name
    ''' field (TextBox2), the serial field (TextBox3) and their labels, and Button5 submits them.
    ''' Button5_Click either hides these again on success or reverses this exact set on failure.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button4.Click
        ' Timer1_Tick hides Button4 when the stored name and serial pass its check, so on such a
        ' start this handler cannot be reached until something shows Button4 again.
        PictureBox1.Visible = False
        Label1.Visible = True
        Label2.Visible = True
        ' The fields reappear with whatever text they held before. The failure branch of
        ' Button5_Click only hides them, so a retry shows the previous name and serial for
        ' correction.
        TextBox2.Visible = True
        TextBox3.Visible = True
        Button5.Visible = True
        ' Button4 hides itself so that it cannot rerun this setup while the fields are open. The
        ' failure branch of Button5_Click shows it again.
        Button4.Visible = False
    End Sub
    ''' <summary>
    ''' Button5 submits the typed pair: Val of key's result for the trimmed name must equal Val of
    ''' the trimmed serial. The values saved on success are those same trimmed strings, so
    ''' Timer1_Tick's test on the next start compares the same inputs. An empty serial gives Val("")
    ''' = 0, so it matches only when key's result also reads as 0.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button5.Click
        ' The check is numeric, not textual: Val reads only the leading number from each side
        ' after Trim. A serial typed as "0123" therefore matches a computed 123, and spaces around
        ' either entry are ignored.
        If Val(key(Trim(TextBox2.Text))) = Val(Trim(TextBox3.Text)) Then
            ' Button4_Click already hid the picture. Setting it again makes this success state the
            ' same as the registered layout that Timer1_Tick builds at startup.
            PictureBox1.Visible = False
            ' On success TextBox1 is moved to the top-left corner and enlarged to become the full
            ' text view. Every registration control is hidden so nothing overlaps it.
            TextBox1.Location = New Point(0, 0)
            ' With Location (0, 0), this makes TextBox1 cover x 0 to 463 and y 0 to 471 of the
            ' form's client area. Timer1_Tick applies the same two values on a registered start,
            ' so both places must change together to keep the layouts alike.
            TextBox1.Size = New Size(464, 472)
            Button4.Visible = False
            ' Label1 and Label2 are hidden along with the fields they caption, matching the set
            ' Button4_Click showed. After this, none of the six registration controls is visible.
            Label1.Visible = False
            Label2.Visible = False
            TextBox2.Visible = False
            TextBox3.Visible = False
            ' Button4 is already hidden, so once Button5 is hidden too, no shown control reopens
            ' registration for the rest of this session.
            Button5.Visible = False
            ' CreateSubKey opens the key if it already exists and creates it otherwise. A second
            ' successful registration overwrites "myn" and "myp" instead of failing. The key sits
            ' under HKEY_CURRENT_USER, so it is per user and needs no elevation.
            mykey = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\inet")
            ' The name is stored trimmed, the same string that was passed to key above. Trimming
            ' it here is what lets the startup check in Timer1_Tick reproduce this comparison.
            mykey.SetValue("myn", Trim(TextBox2.Text))
            ' The serial is stored as the typed text, not as the number Val made of it. Leading
            ' zeros therefore survive: "0123" is saved as "0123", although the check compared 123.
            ' If CreateSubKey or SetValue throws, nothing here catches it, and the layout changes
            ' above have already taken effect.
            mykey.SetValue("myp", Trim(TextBox3.Text))
            ' Close must follow both SetValue calls; writing through mykey after this point is not
            ' possible without reopening it.
            mykey.Close()
        Else
            ' This branch restores exactly the state Button4_Click left before it hid the inputs.
            ' It brings back PictureBox1 and Button4 and hides the name and serial fields again.
            ' The two control lists must be kept in step.
            PictureBox1.Visible = True
            Label1.Visible = False
            Label2.Visible = False
            TextBox2.Visible = False
            TextBox3.Visible = False
            Button5.Visible = False
            ' Showing Button4 again lets the user begin another attempt, which passes through
            ' Button4_Click and shows the same fields once more.
            Button4.Visible = True
            ' MsgBox is modal. This handler, and input to the form, wait here until OK is pressed,
            ' with the restored visibility already set on every control.
            MsgBox("注册不成功!", MsgBoxStyle.OkOnly)
            ' A failed check writes nothing to the registry and leaves TextBox1 at its existing
            ' position and size.
            Return
        End If
    End Sub
End Class
