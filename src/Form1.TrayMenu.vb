Imports System
Imports System.Windows.Forms
Partial Public Class Form1
    ''' <summary>
    ''' End stops the process at once without raising FormClosing or FormClosed and without running
    ''' Dispose, so none of this form's shutdown code runs (Mono runs finalizers). Of the handlers
    ''' here, this is the only one that ends the program; hiding the window does not. Text placed by
    ''' SetDataObject(object) is not kept after the process exits, so a snippet copied just before
    ''' quitting is gone from the clipboard afterwards.
    ''' </summary>
    Private Sub MIend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MIend.Click
        ' As in Button1_Click: the icon leaves the tray on the main thread before End.
        NotifyIcon1.Visible = False
        End
    End Sub
    ''' <summary>
    ''' Show only sets Visible to True. It does not change WindowState, so a window that was
    ''' minimized before being hidden comes back minimized. Calling it on a window that is already
    ''' visible has no further effect.
    ''' </summary>
    Private Sub MIup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MIup.Click
        ' Button3_Click only hides the form, so the same instance is still alive and Show can
        ' reuse it. The Shown event is raised only the first time a form is displayed, so showing
        ' the window again here does not run Shown handlers a second time.
        Show()
    End Sub
    ''' <summary>
    ''' Hide only sets Visible to False. The form, its menus and their handlers stay alive and the
    ''' message loop keeps running, which is why MIup can bring the same window back. Hiding does
    ''' not raise FormClosing, so nothing tied to closing runs here.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' NotifyIcon1 is not changed here, so unlike MIend_Click the icon stays in the
        ' notification area while the window is hidden. A later MIup_Click undoes this call, and a
        ' Hide followed by a Show leaves WindowState as it was.
        Hide()
    End Sub
    ''' <summary>
    ''' The body is empty, so a Click on MenuItem1 copies nothing and changes no state. Unlike the
    ''' MenuItem1aN handlers below, it makes no clipboard call.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
    End Sub
    ''' <summary>
    ''' Every snippet handler below follows one rule: it copies the Text of the same item named in
    ''' its Handles clause. If the two names drift apart, for instance after renaming or copying a
    ''' handler, clicking one item puts another item's snippet on the clipboard. The Handles clause
    ''' needs the item declared WithEvents, so removing an item also means removing its handler, or
    ''' the class no longer compiles.
    ''' </summary>
    Private Sub MenuItem1a1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1a1.Click
        ' Text is read when the click happens, so a snippet changed at runtime is copied with its
        ' current value. The string goes onto the clipboard exactly as stored. Any ampersand used
        ' to mark an access key is part of Text and is copied too. This one-argument overload does
        ' not keep the data after the process exits. Clipboard calls need an STA thread; click
        ' handlers run on the UI thread, which the rest of the program must keep STA, or a
        ' ThreadStateException is thrown. If another program holds the clipboard open,
        ' SetDataObject fails with an ExternalException that is not caught here and leaves the
        ' click handler.
        Clipboard.SetDataObject(MenuItem1a1.Text)
    End Sub
    ''' <summary>
    ''' No handler in this file reads sender. The item whose Text is copied is written into each
    ''' body, so the snippet that lands on the clipboard is fixed at compile time, not chosen by the
    ''' object that raised Click.
    ''' </summary>
    Private Sub MenuItem1a2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1a2.Click
        ' Trace: a click on MenuItem1a1 and then one on MenuItem1a2 leaves only MenuItem1a2's Text
        ' on the clipboard, because each SetDataObject call replaces whatever the clipboard held.
        Clipboard.SetDataObject(MenuItem1a2.Text)
    End Sub
    ''' <summary>
    ''' Calling MenuItem1a3.PerformClick() from code raises the same Click event, so it runs this
    ''' copy just as a mouse click does.
    ''' </summary>
    Private Sub MenuItem1a3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1a3.Click
        ' On the .NET Framework this one-argument overload tries to open the clipboard up to 10
        ' times, 100 ms apart. A clipboard held by another program can therefore keep the UI
        ' thread busy for about 10 × 100 = 1000 ms before the exception comes.
        Clipboard.SetDataObject(MenuItem1a3.Text)
    End Sub
    ''' <summary>
    ''' Ampersand trace: with Text "A&amp;&amp;B" the menu shows A&amp;B, yet the four characters
    ''' A&amp;&amp;B are copied. With "&amp;Copy" the menu shows Copy with the C underlined, and a
    ''' paste gives &amp;Copy.
    ''' </summary>
    Private Sub MenuItem1a4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1a4.Click
        Clipboard.SetDataObject(MenuItem1a4.Text)
    End Sub
    ''' <summary>
    ''' Handles ties this method to whatever object the MenuItem1a5 field holds. Assigning another
    ''' MenuItem to that WithEvents field at runtime moves the handler to the new item, and the old
    ''' item no longer runs it.
    ''' </summary>
    Private Sub MenuItem1a5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1a5.Click
        ' A String passed to SetDataObject is wrapped in a DataObject that offers it in the text
        ' formats, so a paste into an ordinary text box receives the item's characters.
        Clipboard.SetDataObject(MenuItem1a5.Text)
    End Sub
    ''' <summary>
    ''' A menu item whose Enabled is False does not raise Click when chosen, so a disabled snippet
    ''' copies nothing and the clipboard stays as it was.
    ''' </summary>
    Private Sub MenuItem1a6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1a6.Click
        Clipboard.SetDataObject(MenuItem1a6.Text)
    End Sub
    ''' <summary>
    ''' The handler changes no field of Form1 and reads only this one item's Text. The handlers of a
    ''' block can therefore run in any order, any number of times, without affecting one another
    ''' except through the clipboard.
    ''' </summary>
    Private Sub MenuItem1a7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1a7.Click
        Clipboard.SetDataObject(MenuItem1a7.Text)
    End Sub
    ''' <summary>
    ''' Choosing the item from the keyboard, with the arrow keys and Enter or with its access key,
    ''' raises the same Click as the mouse, so it takes this path too.
    ''' </summary>
    Private Sub MenuItem1a8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1a8.Click
        Clipboard.SetDataObject(MenuItem1a8.Text)
    End Sub
    ''' <summary>
    ''' Nothing checks the Text for length or content. The string the item holds goes to
    ''' SetDataObject unchanged, whatever its size.
    ''' </summary>
    Private Sub MenuItem1a9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1a9.Click
        Clipboard.SetDataObject(MenuItem1a9.Text)
    End Sub
    ''' <summary>
    ''' This is the last of the ten handlers of section 1, MenuItem1a1 to MenuItem1a10. An eleventh
    ''' snippet in this section would need its own WithEvents field and its own handler, with the
    ''' Handles clause and the body both naming that field.
    ''' </summary>
    Private Sub MenuItem1a10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1a10.Click
        ' A String cannot change once created. Setting MenuItem1a10.Text after this click gives
        ' the item a new string, so only the next click copies the new value.
        Clipboard.SetDataObject(MenuItem1a10.Text)
    End Sub

    ''' <summary>
    ''' Same rule as the first block: each handler copies only the Text of the item in its own
    ''' Handles clause.
    ''' </summary>
    Private Sub MenuItem2a1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2a1.Click
        ' Worked mismatch: if this body named MenuItem2a4, a click on MenuItem2a1 would paste
        ' 2a4's snippet, and no click at all would copy 2a1's own Text.
        Clipboard.SetDataObject(MenuItem2a1.Text)
    End Sub
    ''' <summary>
    ''' Sections 1 to 18 here each have ten such handlers, a1 to a10. Together with MenuItem19a1
    ''' that makes 181 snippet handlers in this file following one pattern.
    ''' </summary>
    Private Sub MenuItem2a2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2a2.Click
        Clipboard.SetDataObject(MenuItem2a2.Text)
    End Sub
    Private Sub MenuItem2a3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2a3.Click
        ' The Text is copied with no trimming: a Text of "  x " is pasted as two spaces, x and one
        ' trailing space.
        Clipboard.SetDataObject(MenuItem2a3.Text)
    End Sub
    Private Sub MenuItem2a4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2a4.Click
        ' The clipboard is shared with other programs, so this call also discards content they put
        ' there, for example an image copied a moment earlier.
        Clipboard.SetDataObject(MenuItem2a4.Text)
    End Sub
    Private Sub MenuItem2a5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2a5.Click
        Clipboard.SetDataObject(MenuItem2a5.Text)
    End Sub
    Private Sub MenuItem2a6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2a6.Click
        ' Only Text takes part in the copy. Tag, Name, Checked or any other property of the item
        ' has no effect on what is pasted.
        Clipboard.SetDataObject(MenuItem2a6.Text)
    End Sub
    Private Sub MenuItem2a7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2a7.Click
        Clipboard.SetDataObject(MenuItem2a7.Text)
    End Sub
    Private Sub MenuItem2a8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2a8.Click
        ' The handler keeps no state between clicks, so after an exception from SetDataObject the
        ' next click simply tries the clipboard again from the start.
        Clipboard.SetDataObject(MenuItem2a8.Text)
    End Sub
    Private Sub MenuItem2a9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2a9.Click
        ' Private is enough for Handles, which wires the handler from inside Form1. Code in other
        ' classes reaches it only by raising the item's Click, for instance through PerformClick.
        Clipboard.SetDataObject(MenuItem2a9.Text)
    End Sub
    Private Sub MenuItem2a10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2a10.Click
        ' The sender passed here is the clicked item itself, while the body reads the same object
        ' through the MenuItem2a10 field. Both refer to one object as long as the Handles clause
        ' names that field.
        Clipboard.SetDataObject(MenuItem2a10.Text)
    End Sub

    ''' <summary>
    ''' Same rule as the first block: Handles clause and copied item must be the same field.
    ''' </summary>
    Private Sub MenuItem3a1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3a1.Click
        ' Worked sequence: clicks on MenuItem3a1, then MenuItem3a5, then MenuItem3a1 again end
        ' with 3a1's Text on the clipboard, and the middle click's snippet is gone.
        Clipboard.SetDataObject(MenuItem3a1.Text)
    End Sub
    Private Sub MenuItem3a2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3a2.Click
        Clipboard.SetDataObject(MenuItem3a2.Text)
    End Sub
    Private Sub MenuItem3a3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3a3.Click
        ' This call runs synchronously on the UI thread inside the Click dispatch, so the menu and
        ' the window do not respond until SetDataObject returns or throws.
        Clipboard.SetDataObject(MenuItem3a3.Text)
    End Sub
    Private Sub MenuItem3a4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3a4.Click
        Clipboard.SetDataObject(MenuItem3a4.Text)
    End Sub
    Private Sub MenuItem3a5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3a5.Click
        ' An item whose Visible is False is not shown in the menu, so the user has no way to
        ' choose it and reach this handler from the menu.
        Clipboard.SetDataObject(MenuItem3a5.Text)
    End Sub
    Private Sub MenuItem3a6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3a6.Click
        Clipboard.SetDataObject(MenuItem3a6.Text)
    End Sub
    Private Sub MenuItem3a7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3a7.Click
        ' The string is passed as plain data. No menu formatting, such as the underlining of
        ' access keys or the menu font, comes with it to the clipboard.
        Clipboard.SetDataObject(MenuItem3a7.Text)
    End Sub
    Private Sub MenuItem3a8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3a8.Click
        Clipboard.SetDataObject(MenuItem3a8.Text)
    End Sub
    Private Sub MenuItem3a9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3a9.Click
        ' A click does not paste anything by itself. The snippet waits on the clipboard until the
        ' user pastes in some program, and any newer copy replaces it first.
        Clipboard.SetDataObject(MenuItem3a9.Text)
    End Sub
    Private Sub MenuItem3a10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3a10.Click
        ' Renaming MenuItem3a10 has to reach both the Handles clause and the body. If only one is
        ' edited, the handler either copies another field's Text or names a field that no longer
        ' exists, which the compiler rejects.
        Clipboard.SetDataObject(MenuItem3a10.Text)
    End Sub

    ''' <summary>
    ''' Same rule as the first block: each handler copies its own item's Text as stored, ampersands
    ''' included.
    ''' </summary>
    Private Sub MenuItem4a1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4a1.Click
        ' The handler returns nothing and sets no flag, so the caller of Click learns of success
        ' only from the absence of an exception.
        Clipboard.SetDataObject(MenuItem4a1.Text)
    End Sub
    Private Sub MenuItem4a2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4a2.Click
        Clipboard.SetDataObject(MenuItem4a2.Text)
    End Sub
    Private Sub MenuItem4a3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4a3.Click
        ' In a Windows menu a tab in Text separates the label from right-aligned text. Here the
        ' tab and everything after it are copied as part of the snippet.
        Clipboard.SetDataObject(MenuItem4a3.Text)
    End Sub
    Private Sub MenuItem4a4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4a4.Click
        Clipboard.SetDataObject(MenuItem4a4.Text)
    End Sub
    Private Sub MenuItem4a5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4a5.Click
        ' Choosing MenuItem4a5 twice in a row puts the same Text on the clipboard twice. The
        ' second call still clears the clipboard and writes it again.
        Clipboard.SetDataObject(MenuItem4a5.Text)
    End Sub
    Private Sub MenuItem4a6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4a6.Click
        Clipboard.SetDataObject(MenuItem4a6.Text)
    End Sub
    Private Sub MenuItem4a7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4a7.Click
        ' No section number or index is computed; each handler is a separate method. A change to
        ' the copying step therefore has to be made in every one of them.
        Clipboard.SetDataObject(MenuItem4a7.Text)
    End Sub
    Private Sub MenuItem4a8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4a8.Click
        Clipboard.SetDataObject(MenuItem4a8.Text)
    End Sub
    Private Sub MenuItem4a9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4a9.Click
        ' Nothing here checks whether Form1 is visible, so the copy happens the same way whether
        ' the window is shown or hidden by Button3_Click.
        Clipboard.SetDataObject(MenuItem4a9.Text)
    End Sub
    Private Sub MenuItem4a10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4a10.Click
        ' Tenth handler of section 4. Like MenuItem4a1 to MenuItem4a9, its body reads the same
        ' field its Handles clause names.
        Clipboard.SetDataObject(MenuItem4a10.Text)
    End Sub

    ''' <summary>
    ''' Same rule as the first block: each handler copies only the Text of the item it handles.
    ''' </summary>
    Private Sub MenuItem5a1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5a1.Click
        ' Text is a .NET String, so characters outside ASCII, such as é or ü, are handed over as
        ' they are and reach readers of the Unicode text format unchanged.
        Clipboard.SetDataObject(MenuItem5a1.Text)
    End Sub
    Private Sub MenuItem5a2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5a2.Click
        Clipboard.SetDataObject(MenuItem5a2.Text)
    End Sub
    Private Sub MenuItem5a3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5a3.Click
        ' Both the Handles target and the copied field are resolved at compile time, so a
        ' misspelled item name in either place is reported as a compile error, not a runtime
        ' failure.
        Clipboard.SetDataObject(MenuItem5a3.Text)
    End Sub
    Private Sub MenuItem5a4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5a4.Click
        Clipboard.SetDataObject(MenuItem5a4.Text)
    End Sub
    Private Sub MenuItem5a5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5a5.Click
        ' Trace: copying text in an editor, then clicking MenuItem5a5, then pasting gives 5a5's
        ' snippet, not the editor text.
        Clipboard.SetDataObject(MenuItem5a5.Text)
    End Sub
    Private Sub MenuItem5a6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5a6.Click
        Clipboard.SetDataObject(MenuItem5a6.Text)
    End Sub
    Private Sub MenuItem5a7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5a7.Click
        ' Because neither argument is read, calling MenuItem5a7_Click(Nothing, EventArgs.Empty)
        ' from inside Form1 copies the snippet just as a click does.
        Clipboard.SetDataObject(MenuItem5a7.Text)
    End Sub
    Private Sub MenuItem5a8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5a8.Click
        Clipboard.SetDataObject(MenuItem5a8.Text)
    End Sub
    Private Sub MenuItem5a9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5a9.Click
        ' This handler copies only in response to Click. Opening the menu or moving the highlight
        ' over the item puts nothing on the clipboard.
        Clipboard.SetDataObject(MenuItem5a9.Text)
    End Sub
    Private Sub MenuItem5a10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5a10.Click
        ' Trace: clicking MenuItem5a1 to MenuItem5a10 in turn leaves only 5a10's Text. Each of the
        ' nine earlier copies is replaced by the next.
        Clipboard.SetDataObject(MenuItem5a10.Text)
    End Sub

    ''' <summary>
    ''' Same rule as the first block: Handles clause and copied item must be the same field.
    ''' </summary>
    Private Sub MenuItem6a1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6a1.Click
        ' The same field name appears twice per handler, once in Handles and once in the body.
        ' Across the ten handlers of this section, that is twenty places where MenuItem6a1 to
        ' MenuItem6a10 must agree.
        Clipboard.SetDataObject(MenuItem6a1.Text)
    End Sub
    Private Sub MenuItem6a2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6a2.Click
        Clipboard.SetDataObject(MenuItem6a2.Text)
    End Sub
    Private Sub MenuItem6a3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6a3.Click
        ' A paste target that accepts only plain text still receives the snippet, since the String
        ' is offered in text formats.
        Clipboard.SetDataObject(MenuItem6a3.Text)
    End Sub
    Private Sub MenuItem6a4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6a4.Click
        Clipboard.SetDataObject(MenuItem6a4.Text)
    End Sub
    Private Sub MenuItem6a5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6a5.Click
        ' When another program holds the clipboard open, the call waits between its tries, so
        ' choosing this item can look slow before the error appears.
        Clipboard.SetDataObject(MenuItem6a5.Text)
    End Sub
    Private Sub MenuItem6a6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6a6.Click
        Clipboard.SetDataObject(MenuItem6a6.Text)
    End Sub
    Private Sub MenuItem6a7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6a7.Click
        ' Line breaks, if the Text holds any, are copied exactly as stored. The code converts
        ' nothing between LF and CR LF.
        Clipboard.SetDataObject(MenuItem6a7.Text)
    End Sub
    Private Sub MenuItem6a8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6a8.Click
        Clipboard.SetDataObject(MenuItem6a8.Text)
    End Sub
    Private Sub MenuItem6a9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6a9.Click
        ' SetDataObject does not append: after this call the clipboard holds MenuItem6a9's Text
        ' alone, not joined to the previous snippet.
        Clipboard.SetDataObject(MenuItem6a9.Text)
    End Sub
    Private Sub MenuItem6a10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6a10.Click
        ' Last of the ten handlers of section 6. Its copy leaves the window, the menu and every
        ' field of Form1 as they were.
        Clipboard.SetDataObject(MenuItem6a10.Text)
    End Sub

    ''' <summary>
    ''' Same rule as the first block: each handler copies its own item's Text, read at click time.
    ''' </summary>
    Private Sub MenuItem7a1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7a1.Click
        ' A click comes from the object the WithEvents field currently holds, so the field is not
        ' Nothing when the body reads it during that click.
        Clipboard.SetDataObject(MenuItem7a1.Text)
    End Sub
    Private Sub MenuItem7a2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7a2.Click
        Clipboard.SetDataObject(MenuItem7a2.Text)
    End Sub
    Private Sub MenuItem7a3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7a3.Click
        ' With a Text such as "Snippet &3", pressing 3 while the menu is open runs this handler,
        ' and the copied string still contains the ampersand.
        Clipboard.SetDataObject(MenuItem7a3.Text)
    End Sub
    Private Sub MenuItem7a4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7a4.Click
        Clipboard.SetDataObject(MenuItem7a4.Text)
    End Sub
    Private Sub MenuItem7a5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7a5.Click
        ' Clipboard is a static class, so no setup in Form1 is needed before the first copy. Any
        ' snippet handler can be the first one used.
        Clipboard.SetDataObject(MenuItem7a5.Text)
    End Sub
    Private Sub MenuItem7a6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7a6.Click
        Clipboard.SetDataObject(MenuItem7a6.Text)
    End Sub
    Private Sub MenuItem7a7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7a7.Click
        ' The clipboard is not limited to one process, so the snippet can be pasted into this
        ' program's own text controls as well as into other programs.
        Clipboard.SetDataObject(MenuItem7a7.Text)
    End Sub
    Private Sub MenuItem7a8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7a8.Click
        Clipboard.SetDataObject(MenuItem7a8.Text)
    End Sub
    Private Sub MenuItem7a9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7a9.Click
        ' Which object raised the event plays no part in the copy. Only the field named in the
        ' body decides what is copied.
        Clipboard.SetDataObject(MenuItem7a9.Text)
    End Sub
    Private Sub MenuItem7a10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7a10.Click
        ' Tenth and last handler of section 7. It copies and returns, starting no thread and no
        ' timer.
        Clipboard.SetDataObject(MenuItem7a10.Text)
    End Sub

    ''' <summary>
    ''' Same rule as the first block: each handler copies only the Text of the item in its own
    ''' Handles clause.
    ''' </summary>
    Private Sub MenuItem8a1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8a1.Click
        ' After a click here, a paste gives exactly the Text of MenuItem8a1, not the item's Name
        ' or any section label.
        Clipboard.SetDataObject(MenuItem8a1.Text)
    End Sub
    Private Sub MenuItem8a2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8a2.Click
        Clipboard.SetDataObject(MenuItem8a2.Text)
    End Sub
    Private Sub MenuItem8a3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8a3.Click
        Clipboard.SetDataObject(MenuItem8a3.Text)
    End Sub
    Private Sub MenuItem8a4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8a4.Click
        Clipboard.SetDataObject(MenuItem8a4.Text)
    End Sub
    Private Sub MenuItem8a5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8a5.Click
        Clipboard.SetDataObject(MenuItem8a5.Text)
    End Sub
    Private Sub MenuItem8a6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8a6.Click
        Clipboard.SetDataObject(MenuItem8a6.Text)
    End Sub
    Private Sub MenuItem8a7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8a7.Click
        Clipboard.SetDataObject(MenuItem8a7.Text)
    End Sub
    Private Sub MenuItem8a8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8a8.Click
        Clipboard.SetDataObject(MenuItem8a8.Text)
    End Sub
    Private Sub MenuItem8a9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8a9.Click
        Clipboard.SetDataObject(MenuItem8a9.Text)
    End Sub
    Private Sub MenuItem8a10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8a10.Click
        ' Last of section 8. Like every handler in this file it has no Try block, so a clipboard
        ' failure leaves the handler at once.
        Clipboard.SetDataObject(MenuItem8a10.Text)
    End Sub

    ''' <summary>
    ''' Same rule as the first block: Handles clause and copied item must be the same field.
    ''' </summary>
    Private Sub MenuItem9a1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem9a1.Click
        ' Clicking MenuItem9a1 twice leaves one copy of its Text on the clipboard, not two joined
        ' together.
        Clipboard.SetDataObject(MenuItem9a1.Text)
    End Sub
    Private Sub MenuItem9a2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem9a2.Click
        Clipboard.SetDataObject(MenuItem9a2.Text)
    End Sub
    Private Sub MenuItem9a3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem9a3.Click
        Clipboard.SetDataObject(MenuItem9a3.Text)
    End Sub
    Private Sub MenuItem9a4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem9a4.Click
        Clipboard.SetDataObject(MenuItem9a4.Text)
    End Sub
    Private Sub MenuItem9a5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem9a5.Click
        Clipboard.SetDataObject(MenuItem9a5.Text)
    End Sub
    Private Sub MenuItem9a6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem9a6.Click
        Clipboard.SetDataObject(MenuItem9a6.Text)
    End Sub
    Private Sub MenuItem9a7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem9a7.Click
        Clipboard.SetDataObject(MenuItem9a7.Text)
    End Sub
    Private Sub MenuItem9a8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem9a8.Click
        Clipboard.SetDataObject(MenuItem9a8.Text)
    End Sub
    Private Sub MenuItem9a9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem9a9.Click
        Clipboard.SetDataObject(MenuItem9a9.Text)
    End Sub
    Private Sub MenuItem9a10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem9a10.Click
        ' The handler blocks only for the length of the SetDataObject call, and then the message
        ' loop continues.
        Clipboard.SetDataObject(MenuItem9a10.Text)
    End Sub

    ''' <summary>
    ''' Same rule as the first block: each handler copies its own item's Text as stored.
    ''' </summary>
    Private Sub MenuItem10a1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10a1.Click
        ' Renaming MenuItem10a1 in only one of its two places makes the compiler report the old
        ' name as undefined.
        Clipboard.SetDataObject(MenuItem10a1.Text)
    End Sub
    Private Sub MenuItem10a2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10a2.Click
        Clipboard.SetDataObject(MenuItem10a2.Text)
    End Sub
    Private Sub MenuItem10a3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10a3.Click
        Clipboard.SetDataObject(MenuItem10a3.Text)
    End Sub
    Private Sub MenuItem10a4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10a4.Click
        Clipboard.SetDataObject(MenuItem10a4.Text)
    End Sub
    Private Sub MenuItem10a5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10a5.Click
        Clipboard.SetDataObject(MenuItem10a5.Text)
    End Sub
    Private Sub MenuItem10a6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10a6.Click
        Clipboard.SetDataObject(MenuItem10a6.Text)
    End Sub
    Private Sub MenuItem10a7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10a7.Click
        Clipboard.SetDataObject(MenuItem10a7.Text)
    End Sub
    Private Sub MenuItem10a8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10a8.Click
        Clipboard.SetDataObject(MenuItem10a8.Text)
    End Sub
    Private Sub MenuItem10a9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10a9.Click
        Clipboard.SetDataObject(MenuItem10a9.Text)
    End Sub
    Private Sub MenuItem10a10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10a10.Click
        ' Tenth handler of section 10, completing MenuItem10a1 to MenuItem10a10.
        Clipboard.SetDataObject(MenuItem10a10.Text)
    End Sub

    ''' <summary>
    ''' Same rule as the first block: each handler copies only the Text of the item it handles.
    ''' </summary>
    Private Sub MenuItem11a1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11a1.Click
        ' The item's access key, pressed while the menu is open, also leads here, so snippets can
        ' be copied without the mouse.
        Clipboard.SetDataObject(MenuItem11a1.Text)
    End Sub
    Private Sub MenuItem11a2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11a2.Click
        Clipboard.SetDataObject(MenuItem11a2.Text)
    End Sub
    Private Sub MenuItem11a3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11a3.Click
        Clipboard.SetDataObject(MenuItem11a3.Text)
    End Sub
    Private Sub MenuItem11a4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11a4.Click
        Clipboard.SetDataObject(MenuItem11a4.Text)
    End Sub
    Private Sub MenuItem11a5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11a5.Click
        Clipboard.SetDataObject(MenuItem11a5.Text)
    End Sub
    Private Sub MenuItem11a6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11a6.Click
        Clipboard.SetDataObject(MenuItem11a6.Text)
    End Sub
    Private Sub MenuItem11a7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11a7.Click
        Clipboard.SetDataObject(MenuItem11a7.Text)
    End Sub
    Private Sub MenuItem11a8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11a8.Click
        Clipboard.SetDataObject(MenuItem11a8.Text)
    End Sub
    Private Sub MenuItem11a9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11a9.Click
        Clipboard.SetDataObject(MenuItem11a9.Text)
    End Sub
    Private Sub MenuItem11a10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11a10.Click
        ' Nothing is shown to the user. Success is silent, and only a later paste reveals what was
        ' copied.
        Clipboard.SetDataObject(MenuItem11a10.Text)
    End Sub

    ''' <summary>
    ''' Same rule as the first block: Handles clause and copied item must be the same field.
    ''' </summary>
    Private Sub MenuItem12a1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12a1.Click
        ' A later change to MenuItem12a1.Text gives the item a new String, and only a click after
        ' that change copies it.
        Clipboard.SetDataObject(MenuItem12a1.Text)
    End Sub
    Private Sub MenuItem12a2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12a2.Click
        Clipboard.SetDataObject(MenuItem12a2.Text)
    End Sub
    Private Sub MenuItem12a3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12a3.Click
        Clipboard.SetDataObject(MenuItem12a3.Text)
    End Sub
    Private Sub MenuItem12a4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12a4.Click
        Clipboard.SetDataObject(MenuItem12a4.Text)
    End Sub
    Private Sub MenuItem12a5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12a5.Click
        Clipboard.SetDataObject(MenuItem12a5.Text)
    End Sub
    Private Sub MenuItem12a6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12a6.Click
        Clipboard.SetDataObject(MenuItem12a6.Text)
    End Sub
    Private Sub MenuItem12a7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12a7.Click
        Clipboard.SetDataObject(MenuItem12a7.Text)
    End Sub
    Private Sub MenuItem12a8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12a8.Click
        Clipboard.SetDataObject(MenuItem12a8.Text)
    End Sub
    Private Sub MenuItem12a9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12a9.Click
        Clipboard.SetDataObject(MenuItem12a9.Text)
    End Sub
    Private Sub MenuItem12a10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12a10.Click
        ' There is no Try block around the call, so any clipboard exception ends this handler at
        ' once.
        Clipboard.SetDataObject(MenuItem12a10.Text)
    End Sub

    ''' <summary>
    ''' Same rule as the first block: each handler copies its own item's Text, read at click time.
    ''' </summary>
    Private Sub MenuItem13a1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13a1.Click
        ' Leading or trailing spaces and tabs in the Text are copied along with it; nothing is
        ' trimmed.
        Clipboard.SetDataObject(MenuItem13a1.Text)
    End Sub
    Private Sub MenuItem13a2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13a2.Click
        Clipboard.SetDataObject(MenuItem13a2.Text)
    End Sub
    Private Sub MenuItem13a3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13a3.Click
        Clipboard.SetDataObject(MenuItem13a3.Text)
    End Sub
    Private Sub MenuItem13a4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13a4.Click
        Clipboard.SetDataObject(MenuItem13a4.Text)
    End Sub
    Private Sub MenuItem13a5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13a5.Click
        Clipboard.SetDataObject(MenuItem13a5.Text)
    End Sub
    Private Sub MenuItem13a6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13a6.Click
        Clipboard.SetDataObject(MenuItem13a6.Text)
    End Sub
    Private Sub MenuItem13a7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13a7.Click
        Clipboard.SetDataObject(MenuItem13a7.Text)
    End Sub
    Private Sub MenuItem13a8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13a8.Click
        Clipboard.SetDataObject(MenuItem13a8.Text)
    End Sub
    Private Sub MenuItem13a9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13a9.Click
        Clipboard.SetDataObject(MenuItem13a9.Text)
    End Sub
    Private Sub MenuItem13a10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13a10.Click
        ' Completes the ten handlers MenuItem13a1 to MenuItem13a10 of section 13.
        Clipboard.SetDataObject(MenuItem13a10.Text)
    End Sub

    ''' <summary>
    ''' Same rule as the first block: each handler copies only the Text of the item in its own
    ''' Handles clause.
    ''' </summary>
    Private Sub MenuItem14a1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14a1.Click
        ' Trace: clicking MenuItem14a1 and then MenuItem13a1 leaves 13a1's snippet. Section
        ' numbers set no priority among copies; the latest click wins.
        Clipboard.SetDataObject(MenuItem14a1.Text)
    End Sub
    Private Sub MenuItem14a2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14a2.Click
        Clipboard.SetDataObject(MenuItem14a2.Text)
    End Sub
    Private Sub MenuItem14a3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14a3.Click
        Clipboard.SetDataObject(MenuItem14a3.Text)
    End Sub
    Private Sub MenuItem14a4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14a4.Click
        Clipboard.SetDataObject(MenuItem14a4.Text)
    End Sub
    Private Sub MenuItem14a5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14a5.Click
        Clipboard.SetDataObject(MenuItem14a5.Text)
    End Sub
    Private Sub MenuItem14a6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14a6.Click
        Clipboard.SetDataObject(MenuItem14a6.Text)
    End Sub
    Private Sub MenuItem14a7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14a7.Click
        Clipboard.SetDataObject(MenuItem14a7.Text)
    End Sub
    Private Sub MenuItem14a8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14a8.Click
        Clipboard.SetDataObject(MenuItem14a8.Text)
    End Sub
    Private Sub MenuItem14a9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14a9.Click
        Clipboard.SetDataObject(MenuItem14a9.Text)
    End Sub
    Private Sub MenuItem14a10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14a10.Click
        ' Last handler of section 14. It reads one field and makes one clipboard call.
        Clipboard.SetDataObject(MenuItem14a10.Text)
    End Sub

    ''' <summary>
    ''' Same rule as the first block: Handles clause and copied item must be the same field.
    ''' </summary>
    Private Sub MenuItem15a1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem15a1.Click
        ' The body and the Handles clause both name MenuItem15a1, so what is pasted matches what
        ' was clicked.
        Clipboard.SetDataObject(MenuItem15a1.Text)
    End Sub
    Private Sub MenuItem15a2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem15a2.Click
        Clipboard.SetDataObject(MenuItem15a2.Text)
    End Sub
    Private Sub MenuItem15a3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem15a3.Click
        Clipboard.SetDataObject(MenuItem15a3.Text)
    End Sub
    Private Sub MenuItem15a4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem15a4.Click
        Clipboard.SetDataObject(MenuItem15a4.Text)
    End Sub
    Private Sub MenuItem15a5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem15a5.Click
        Clipboard.SetDataObject(MenuItem15a5.Text)
    End Sub
    Private Sub MenuItem15a6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem15a6.Click
        Clipboard.SetDataObject(MenuItem15a6.Text)
    End Sub
    Private Sub MenuItem15a7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem15a7.Click
        Clipboard.SetDataObject(MenuItem15a7.Text)
    End Sub
    Private Sub MenuItem15a8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem15a8.Click
        Clipboard.SetDataObject(MenuItem15a8.Text)
    End Sub
    Private Sub MenuItem15a9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem15a9.Click
        Clipboard.SetDataObject(MenuItem15a9.Text)
    End Sub
    Private Sub MenuItem15a10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem15a10.Click
        ' Tenth handler of section 15. A disabled or hidden item never reaches it from the menu.
        Clipboard.SetDataObject(MenuItem15a10.Text)
    End Sub

    ''' <summary>
    ''' Same rule as the first block: each handler copies its own item's Text as stored.
    ''' </summary>
    Private Sub MenuItem16a1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem16a1.Click
        ' String is immutable, so the snippet passed here cannot change after the call, even if
        ' the item's Text is set again.
        Clipboard.SetDataObject(MenuItem16a1.Text)
    End Sub
    Private Sub MenuItem16a2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem16a2.Click
        Clipboard.SetDataObject(MenuItem16a2.Text)
    End Sub
    Private Sub MenuItem16a3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem16a3.Click
        Clipboard.SetDataObject(MenuItem16a3.Text)
    End Sub
    Private Sub MenuItem16a4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem16a4.Click
        Clipboard.SetDataObject(MenuItem16a4.Text)
    End Sub
    Private Sub MenuItem16a5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem16a5.Click
        Clipboard.SetDataObject(MenuItem16a5.Text)
    End Sub
    Private Sub MenuItem16a6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem16a6.Click
        Clipboard.SetDataObject(MenuItem16a6.Text)
    End Sub
    Private Sub MenuItem16a7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem16a7.Click
        Clipboard.SetDataObject(MenuItem16a7.Text)
    End Sub
    Private Sub MenuItem16a8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem16a8.Click
        Clipboard.SetDataObject(MenuItem16a8.Text)
    End Sub
    Private Sub MenuItem16a9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem16a9.Click
        Clipboard.SetDataObject(MenuItem16a9.Text)
    End Sub
    Private Sub MenuItem16a10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem16a10.Click
        ' Last of section 16. It touches no field of Form1, so its order relative to other
        ' handlers does not matter.
        Clipboard.SetDataObject(MenuItem16a10.Text)
    End Sub

    ''' <summary>
    ''' Same rule as the first block: each handler copies only the Text of the item it handles.
    ''' </summary>
    Private Sub MenuItem17a1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem17a1.Click
        ' Choosing this item overwrites any content another program placed on the clipboard, text
        ' or not.
        Clipboard.SetDataObject(MenuItem17a1.Text)
    End Sub
    Private Sub MenuItem17a2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem17a2.Click
        Clipboard.SetDataObject(MenuItem17a2.Text)
    End Sub
    Private Sub MenuItem17a3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem17a3.Click
        Clipboard.SetDataObject(MenuItem17a3.Text)
    End Sub
    Private Sub MenuItem17a4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem17a4.Click
        Clipboard.SetDataObject(MenuItem17a4.Text)
    End Sub
    Private Sub MenuItem17a5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem17a5.Click
        Clipboard.SetDataObject(MenuItem17a5.Text)
    End Sub
    Private Sub MenuItem17a6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem17a6.Click
        Clipboard.SetDataObject(MenuItem17a6.Text)
    End Sub
    Private Sub MenuItem17a7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem17a7.Click
        Clipboard.SetDataObject(MenuItem17a7.Text)
    End Sub
    Private Sub MenuItem17a8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem17a8.Click
        Clipboard.SetDataObject(MenuItem17a8.Text)
    End Sub
    Private Sub MenuItem17a9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem17a9.Click
        Clipboard.SetDataObject(MenuItem17a9.Text)
    End Sub
    Private Sub MenuItem17a10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem17a10.Click
        ' Closes section 17 with the tenth of its handlers, MenuItem17a10.
        Clipboard.SetDataObject(MenuItem17a10.Text)
    End Sub

    ''' <summary>
    ''' Same rule as the first block: Handles clause and copied item must be the same field.
    ''' </summary>
    Private Sub MenuItem18a1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18a1.Click
        ' A click here while the window is hidden copies the snippet the same way, since the
        ' form's visibility is not checked.
        Clipboard.SetDataObject(MenuItem18a1.Text)
    End Sub
    Private Sub MenuItem18a2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18a2.Click
        Clipboard.SetDataObject(MenuItem18a2.Text)
    End Sub
    Private Sub MenuItem18a3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18a3.Click
        Clipboard.SetDataObject(MenuItem18a3.Text)
    End Sub
    Private Sub MenuItem18a4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18a4.Click
        Clipboard.SetDataObject(MenuItem18a4.Text)
    End Sub
    Private Sub MenuItem18a5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18a5.Click
        Clipboard.SetDataObject(MenuItem18a5.Text)
    End Sub
    Private Sub MenuItem18a6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18a6.Click
        Clipboard.SetDataObject(MenuItem18a6.Text)
    End Sub
    Private Sub MenuItem18a7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18a7.Click
        Clipboard.SetDataObject(MenuItem18a7.Text)
    End Sub
    Private Sub MenuItem18a8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18a8.Click
        Clipboard.SetDataObject(MenuItem18a8.Text)
    End Sub
    Private Sub MenuItem18a9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18a9.Click
        Clipboard.SetDataObject(MenuItem18a9.Text)
    End Sub
    Private Sub MenuItem18a10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18a10.Click
        ' Tenth and last handler of section 18. It ends the run of 180 handlers that copy items a1
        ' to a10 of sections 1 to 18.
        Clipboard.SetDataObject(MenuItem18a10.Text)
    End Sub
    ''' <summary>
    ''' Same rule as the first block: the item in its Handles clause is the item whose Text it
    ''' copies. The other handlers of section 19 are in Form1.EntriesAndRegistration.vb.
    ''' </summary>
    Private Sub MenuItem19a1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19a1.Click
        ' MenuItem19a1 follows the same steps as the handlers above: its Text at click time
        ' replaces the clipboard content, and a clipboard failure leaves the handler uncaught.
        Clipboard.SetDataObject(MenuItem19a1.Text)
    End Sub
End Class
