' Loads the form's startup state in one pass from a timer tick. It reads two values from a
' per-user registry subkey, writing defaults when the subkey cannot be opened, and if they pass a
' numeric check it widens TextBox1 and hides two controls. It then parses data.dat into the shared
' list and myj arrays, where a line containing ◆ opens a new section and every other line becomes
' an entry of the current section. From those arrays it rebuilds TextBox1's text and copies the
' headings of sections 1 to 30, with their slots 1 to 10, into ContextMenu1. The arrays must be
' sized and filled before the menu blocks read them, and the entry items must be hidden before the
' filled ones are shown.
Imports System.IO

Partial Public Class Form1
    ''' <summary>
    ''' Every value this handler reads or leaves behind (mykey, Myname, Mypass, list, myj, myi,
    ''' mysum, sr, MyStr) is declared outside the method. What it stores in them is therefore still
    ''' there for the form's other handlers once the tick has finished.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Turning the timer off first stops further ticks from running this body again. A second
        ' run would parse data.dat again and insert its whole text into TextBox1 a second time.
        Timer1.Enabled = False
        ' The form is hidden before any loading starts, and nothing later in this method shows it
        ' again.
        Me.Hide()
        Try
            ' OpenSubKey opens the subkey read-only and returns Nothing when it does not exist.
            ' The GetValue call on the next line then throws, and that exception is what sends
            ' control into the Catch branch that creates the subkey.
            mykey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\inet")
            ' If the subkey exists but has no value under a given name, GetValue returns Nothing
            ' without throwing. Myname or Mypass is then left as Nothing, and no default is
            ' written for it.
            Myname = mykey.GetValue("myn")
            Mypass = mykey.GetValue("myp")
            ' The handle is closed straight after the two reads, so the key stays open only while
            ' the values are copied into the fields.
            mykey.Close()
        Catch
            ' CreateSubKey opens the subkey for writing and creates it if needed. After the
            ' defaults are stored here, the next start finds the subkey and reads them through the
            ' Try branch instead.
            mykey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\inet")
            mykey.SetValue("myn", "DemoUser")
            mykey.SetValue("myp", "0987654321")
            mykey.Close()
            ' The fields are given the same strings that were just written. This run therefore
            ' takes the same path through the check below as later runs that read those strings
            ' back.
            Myname = "DemoUser"
            Mypass = "0987654321"
        End Try
        ' Both sides go through Val, so the test is numeric rather than textual. Val reads leading
        ' digits and ignores what follows: Val("12ab") is 12, and a string with no leading digits,
        ' such as "", gives 0. Only when the two numbers are equal does the layout below change.
        If Val(key(Myname)) = Val(Mypass) Then
            ' On a match, PictureBox1 and Button4 are hidden and TextBox1 is moved to the top-left
            ' corner at 464 by 472, taking the space those controls had. With no match the
            ' designer layout is left as it is.
            PictureBox1.Visible = False
            TextBox1.Location = New Point(0, 0)
            TextBox1.Size = New Size(464, 472)
            Button4.Visible = False
        End If
        ' myi must be 0 before parsing. Each heading adds 1 to it, and lines read while it is
        ' still 0 land in row 0. mysum is reset here but not read anywhere in this method.
        mysum = 0 : myi = 0
        ' This clearing writes list(1..30, 0..10). It therefore needs list to already have at
        ' least 31 rows and 11 slots at this point, or the assignment throws
        ' IndexOutOfRangeException.
        For i = 1 To 30
            For j = 0 To 10
                ' These empty strings matter only when data.dat is absent. They make every heading
                ' and entry test below fail, so no menu item is switched on. When the file exists,
                ' the ReDim further down replaces the array and these values are gone.
                list(i, j) = ""
            Next j
        Next i
        ' The name has no folder, so it is resolved against the process's current working
        ' directory, not the folder of the executable.
        If File.Exists("data.dat") Then
            ' The arrays are sized to the file first: a row for each heading on top of the 30 the
            ' menu reads, and as many slots as the longest run of lines, so that every line fits.
            ' ReDim leaves every slot Nothing, which the <> "" tests below treat as empty.
            Dim rows As Integer = 30, slots As Integer = 10, run As Integer = 0
            ' Worked example: the lines "Home◆", "alpha", "beta", "Work◆", "gamma" give rows = 30
            ' + 2 = 32 and runs of 2 and 1, so slots stays 10. A section with 12 entries would
            ' raise slots to 12, which gives list(i, 12) a place.
            For Each line As String In File.ReadAllLines("data.dat")
                ' This pass must sort lines exactly as the parsing loop does, by InStr on ◆.
                ' Otherwise myi or myj could pass the bounds set here. Lines before the first
                ' heading and blank lines also count toward a run, matching how they are stored
                ' below.
                If InStr(line, "◆") <> 0 Then rows = rows + 1 : run = 0 Else run = run + 1 : slots = Math.Max(slots, run)
            Next
            ' Without Preserve, both arrays are rebuilt empty. myj gets one counter per row of
            ' list, with the same index as the section number, so myj(myi) is valid for every myi
            ' the parser can reach.
            ReDim list(rows, slots), myj(rows)
            ' The file is read a second time, now line by line through sr. The sizing pass above
            ' has already finished with its own full read.
            sr = File.OpenText("data.dat")
            ' Peek returns -1 at the end of the stream. An empty file leaves myi at 0 and every
            ' slot Nothing, so no text is added and no menu item is shown.
            Do While sr.Peek <> -1
                ' VB's Trim removes only leading and trailing spaces. A line made of spaces
                ' becomes "" and is still stored as an entry, taking a slot number.
                MyStr = Trim(sr.ReadLine)
                ' A line counts as a heading when ◆ appears anywhere in it, not only at its end.
                ' Two identical heading lines open two separate sections, each with its own row
                ' and menu item.
                If InStr(MyStr, "◆") <> 0 Then
                    ' Sections are numbered from 1 in file order. Slot 0 holds the heading, and
                    ' myj(myi) counts the entries stored so far for that section. Only sections 1
                    ' to 30 are given menu items below.
                    myi = myi + 1 : list(myi, 0) = MyStr : myj(myi) = 0
                Else
                    ' Lines that come before the first heading have myi = 0. They are stored in
                    ' row 0, which is shown in the text but never put in a menu. Entries past the
                    ' tenth in a section go beyond slot 10 and are likewise left out of the menu.
                    myj(myi) = myj(myi) + 1 : list(myi, myj(myi)) = MyStr
                End If
            Loop
            ' Closing the reader releases the file handle taken by File.OpenText.
            sr.Close()
            ' The text is rebuilt from all the stored slots, not copied from the file, so that
            ' Button1 writes back every line read. Each non-empty heading or entry is followed by
            ' one CRLF, so blank lines from the file do not appear.
            For i = 0 To myi
                ' myj(i) is the last slot filled in row i, so the inner loop covers the heading
                ' and every entry. Row 0 never has a heading, so list(0, 0) is Nothing and is
                ' skipped. With the example above, rows 1 and 2 give Home◆, alpha, beta, Work◆,
                ' gamma.
                For j = 0 To myj(i)
                    ' A blank entry fails this test and adds no text, but it still holds its slot
                    ' number, so the later entries in its section keep the indices they were given
                    ' while parsing.
                    If list(i, j) <> "" Then
                        ' Setting SelectedText replaces the current selection and leaves the caret
                        ' after the inserted text. Successive writes therefore appear in the order
                        ' of the loop, starting wherever the caret was when the method began.
                        TextBox1.SelectedText = list(i, j)
                        TextBox1.SelectedText = vbCrLf
                    End If
                Next j
            Next i
        End If
        ' Mid with length Len - 1 drops the last character of the stored heading, so "Home◆" shows
        ' as "Home" and "a◆b" shows as "a◆". A heading line that is only "◆" gives a menu item
        ' with empty text.
        If list(1, 0) <> "" Then MenuItem1.Visible = True : MenuItem1.Text = Mid(list(1, 0), 1, Len(list(1, 0)) - 1)
        ' Heading items are only ever made visible here, never hidden. An item whose row is empty
        ' keeps whatever visibility it already had.
        If list(2, 0) <> "" Then MenuItem2.Visible = True : MenuItem2.Text = Mid(list(2, 0), 1, Len(list(2, 0)) - 1)
        If list(3, 0) <> "" Then MenuItem3.Visible = True : MenuItem3.Text = Mid(list(3, 0), 1, Len(list(3, 0)) - 1)
        If list(4, 0) <> "" Then MenuItem4.Visible = True : MenuItem4.Text = Mid(list(4, 0), 1, Len(list(4, 0)) - 1)
        If list(5, 0) <> "" Then MenuItem5.Visible = True : MenuItem5.Text = Mid(list(5, 0), 1, Len(list(5, 0)) - 1)
        If list(6, 0) <> "" Then MenuItem6.Visible = True : MenuItem6.Text = Mid(list(6, 0), 1, Len(list(6, 0)) - 1)
        If list(7, 0) <> "" Then MenuItem7.Visible = True : MenuItem7.Text = Mid(list(7, 0), 1, Len(list(7, 0)) - 1)
        If list(8, 0) <> "" Then MenuItem8.Visible = True : MenuItem8.Text = Mid(list(8, 0), 1, Len(list(8, 0)) - 1)
        If list(9, 0) <> "" Then MenuItem9.Visible = True : MenuItem9.Text = Mid(list(9, 0), 1, Len(list(9, 0)) - 1)
        If list(10, 0) <> "" Then MenuItem10.Visible = True : MenuItem10.Text = Mid(list(10, 0), 1, Len(list(10, 0)) - 1)
        If list(11, 0) <> "" Then MenuItem11.Visible = True : MenuItem11.Text = Mid(list(11, 0), 1, Len(list(11, 0)) - 1)
        If list(12, 0) <> "" Then MenuItem12.Visible = True : MenuItem12.Text = Mid(list(12, 0), 1, Len(list(12, 0)) - 1)
        If list(13, 0) <> "" Then MenuItem13.Visible = True : MenuItem13.Text = Mid(list(13, 0), 1, Len(list(13, 0)) - 1)
        If list(14, 0) <> "" Then MenuItem14.Visible = True : MenuItem14.Text = Mid(list(14, 0), 1, Len(list(14, 0)) - 1)
        If list(15, 0) <> "" Then MenuItem15.Visible = True : MenuItem15.Text = Mid(list(15, 0), 1, Len(list(15, 0)) - 1)
        If list(16, 0) <> "" Then MenuItem16.Visible = True : MenuItem16.Text = Mid(list(16, 0), 1, Len(list(16, 0)) - 1)
        If list(17, 0) <> "" Then MenuItem17.Visible = True : MenuItem17.Text = Mid(list(17, 0), 1, Len(list(17, 0)) - 1)
        If list(18, 0) <> "" Then MenuItem18.Visible = True : MenuItem18.Text = Mid(list(18, 0), 1, Len(list(18, 0)) - 1)
        If list(19, 0) <> "" Then MenuItem19.Visible = True : MenuItem19.Text = Mid(list(19, 0), 1, Len(list(19, 0)) - 1)
        If list(20, 0) <> "" Then MenuItem20.Visible = True : MenuItem20.Text = Mid(list(20, 0), 1, Len(list(20, 0)) - 1)
        If list(21, 0) <> "" Then MenuItem21.Visible = True : MenuItem21.Text = Mid(list(21, 0), 1, Len(list(21, 0)) - 1)
        If list(22, 0) <> "" Then MenuItem22.Visible = True : MenuItem22.Text = Mid(list(22, 0), 1, Len(list(22, 0)) - 1)
        If list(23, 0) <> "" Then MenuItem23.Visible = True : MenuItem23.Text = Mid(list(23, 0), 1, Len(list(23, 0)) - 1)
        If list(24, 0) <> "" Then MenuItem24.Visible = True : MenuItem24.Text = Mid(list(24, 0), 1, Len(list(24, 0)) - 1)
        If list(25, 0) <> "" Then MenuItem25.Visible = True : MenuItem25.Text = Mid(list(25, 0), 1, Len(list(25, 0)) - 1)
        If list(26, 0) <> "" Then MenuItem26.Visible = True : MenuItem26.Text = Mid(list(26, 0), 1, Len(list(26, 0)) - 1)
        If list(27, 0) <> "" Then MenuItem27.Visible = True : MenuItem27.Text = Mid(list(27, 0), 1, Len(list(27, 0)) - 1)
        If list(28, 0) <> "" Then MenuItem28.Visible = True : MenuItem28.Text = Mid(list(28, 0), 1, Len(list(28, 0)) - 1)
        If list(29, 0) <> "" Then MenuItem29.Visible = True : MenuItem29.Text = Mid(list(29, 0), 1, Len(list(29, 0)) - 1)
        ' With 31 headings, rows is 61 and the 31st section sits in row 31. No item reads that
        ' row, so the section appears only in TextBox1.
        If list(30, 0) <> "" Then MenuItem30.Visible = True : MenuItem30.Text = Mid(list(30, 0), 1, Len(list(30, 0)) - 1)

        ' Mono's MenuItem.Visible also shows every entry of a section it shows, so all entries are
        ' hidden again here and only the filled ones are shown below.
        For Each section As MenuItem In ContextMenu1.MenuItems
            ' Only the items directly under each top-level item are hidden. The heading items
            ' themselves keep the visibility given to them just above.
            For Each entry As MenuItem In section.MenuItems
                entry.Visible = False
            Next
        Next

        ' Entry items take the stored line unchanged, unlike headings, which lose their last
        ' character. Slot j of row n feeds the item named MenuItemNaj, so in the example
        ' MenuItem1a1 shows "alpha" and MenuItem2a1 shows "gamma".
        If list(1, 1) <> "" Then MenuItem1a1.Visible = True : MenuItem1a1.Text = list(1, 1)
        If list(2, 1) <> "" Then MenuItem2a1.Visible = True : MenuItem2a1.Text = list(2, 1)
        If list(3, 1) <> "" Then MenuItem3a1.Visible = True : MenuItem3a1.Text = list(3, 1)
        If list(4, 1) <> "" Then MenuItem4a1.Visible = True : MenuItem4a1.Text = list(4, 1)
        If list(5, 1) <> "" Then MenuItem5a1.Visible = True : MenuItem5a1.Text = list(5, 1)
        If list(6, 1) <> "" Then MenuItem6a1.Visible = True : MenuItem6a1.Text = list(6, 1)
        If list(7, 1) <> "" Then MenuItem7a1.Visible = True : MenuItem7a1.Text = list(7, 1)
        If list(8, 1) <> "" Then MenuItem8a1.Visible = True : MenuItem8a1.Text = list(8, 1)
        If list(9, 1) <> "" Then MenuItem9a1.Visible = True : MenuItem9a1.Text = list(9, 1)
        If list(10, 1) <> "" Then MenuItem10a1.Visible = True : MenuItem10a1.Text = list(10, 1)
        If list(11, 1) <> "" Then MenuItem11a1.Visible = True : MenuItem11a1.Text = list(11, 1)
        If list(12, 1) <> "" Then MenuItem12a1.Visible = True : MenuItem12a1.Text = list(12, 1)
        If list(13, 1) <> "" Then MenuItem13a1.Visible = True : MenuItem13a1.Text = list(13, 1)
        If list(14, 1) <> "" Then MenuItem14a1.Visible = True : MenuItem14a1.Text = list(14, 1)
        If list(15, 1) <> "" Then MenuItem15a1.Visible = True : MenuItem15a1.Text = list(15, 1)
        If list(16, 1) <> "" Then MenuItem16a1.Visible = True : MenuItem16a1.Text = list(16, 1)
        If list(17, 1) <> "" Then MenuItem17a1.Visible = True : MenuItem17a1.Text = list(17, 1)
        If list(18, 1) <> "" Then MenuItem18a1.Visible = True : MenuItem18a1.Text = list(18, 1)
        If list(19, 1) <> "" Then MenuItem19a1.Visible = True : MenuItem19a1.Text = list(19, 1)
        If list(20, 1) <> "" Then MenuItem20a1.Visible = True : MenuItem20a1.Text = list(20, 1)
        If list(21, 1) <> "" Then MenuItem21a1.Visible = True : MenuItem21a1.Text = list(21, 1)
        If list(22, 1) <> "" Then MenuItem22a1.Visible = True : MenuItem22a1.Text = list(22, 1)
        If list(23, 1) <> "" Then MenuItem23a1.Visible = True : MenuItem23a1.Text = list(23, 1)
        If list(24, 1) <> "" Then MenuItem24a1.Visible = True : MenuItem24a1.Text = list(24, 1)
        If list(25, 1) <> "" Then MenuItem25a1.Visible = True : MenuItem25a1.Text = list(25, 1)
        If list(26, 1) <> "" Then MenuItem26a1.Visible = True : MenuItem26a1.Text = list(26, 1)
        If list(27, 1) <> "" Then MenuItem27a1.Visible = True : MenuItem27a1.Text = list(27, 1)
        If list(28, 1) <> "" Then MenuItem28a1.Visible = True : MenuItem28a1.Text = list(28, 1)
        If list(29, 1) <> "" Then MenuItem29a1.Visible = True : MenuItem29a1.Text = list(29, 1)
        If list(30, 1) <> "" Then MenuItem30a1.Visible = True : MenuItem30a1.Text = list(30, 1)

        ' Worked example with a blank line: "Home◆", "a", "", "b" stores "a" in slot 1, "" in slot
        ' 2 and "b" in slot 3. MenuItem1a2 stays hidden after the reset loop, and "b" appears as
        ' MenuItem1a3.
        If list(1, 2) <> "" Then MenuItem1a2.Visible = True : MenuItem1a2.Text = list(1, 2)
        If list(2, 2) <> "" Then MenuItem2a2.Visible = True : MenuItem2a2.Text = list(2, 2)
        If list(3, 2) <> "" Then MenuItem3a2.Visible = True : MenuItem3a2.Text = list(3, 2)
        If list(4, 2) <> "" Then MenuItem4a2.Visible = True : MenuItem4a2.Text = list(4, 2)
        If list(5, 2) <> "" Then MenuItem5a2.Visible = True : MenuItem5a2.Text = list(5, 2)
        If list(6, 2) <> "" Then MenuItem6a2.Visible = True : MenuItem6a2.Text = list(6, 2)
        If list(7, 2) <> "" Then MenuItem7a2.Visible = True : MenuItem7a2.Text = list(7, 2)
        If list(8, 2) <> "" Then MenuItem8a2.Visible = True : MenuItem8a2.Text = list(8, 2)
        If list(9, 2) <> "" Then MenuItem9a2.Visible = True : MenuItem9a2.Text = list(9, 2)
        If list(10, 2) <> "" Then MenuItem10a2.Visible = True : MenuItem10a2.Text = list(10, 2)
        If list(11, 2) <> "" Then MenuItem11a2.Visible = True : MenuItem11a2.Text = list(11, 2)
        If list(12, 2) <> "" Then MenuItem12a2.Visible = True : MenuItem12a2.Text = list(12, 2)
        If list(13, 2) <> "" Then MenuItem13a2.Visible = True : MenuItem13a2.Text = list(13, 2)
        If list(14, 2) <> "" Then MenuItem14a2.Visible = True : MenuItem14a2.Text = list(14, 2)
        If list(15, 2) <> "" Then MenuItem15a2.Visible = True : MenuItem15a2.Text = list(15, 2)
        If list(16, 2) <> "" Then MenuItem16a2.Visible = True : MenuItem16a2.Text = list(16, 2)
        If list(17, 2) <> "" Then MenuItem17a2.Visible = True : MenuItem17a2.Text = list(17, 2)
        If list(18, 2) <> "" Then MenuItem18a2.Visible = True : MenuItem18a2.Text = list(18, 2)
        If list(19, 2) <> "" Then MenuItem19a2.Visible = True : MenuItem19a2.Text = list(19, 2)
        If list(20, 2) <> "" Then MenuItem20a2.Visible = True : MenuItem20a2.Text = list(20, 2)
        If list(21, 2) <> "" Then MenuItem21a2.Visible = True : MenuItem21a2.Text = list(21, 2)
        If list(22, 2) <> "" Then MenuItem22a2.Visible = True : MenuItem22a2.Text = list(22, 2)
        If list(23, 2) <> "" Then MenuItem23a2.Visible = True : MenuItem23a2.Text = list(23, 2)
        If list(24, 2) <> "" Then MenuItem24a2.Visible = True : MenuItem24a2.Text = list(24, 2)
        If list(25, 2) <> "" Then MenuItem25a2.Visible = True : MenuItem25a2.Text = list(25, 2)
        If list(26, 2) <> "" Then MenuItem26a2.Visible = True : MenuItem26a2.Text = list(26, 2)
        If list(27, 2) <> "" Then MenuItem27a2.Visible = True : MenuItem27a2.Text = list(27, 2)
        If list(28, 2) <> "" Then MenuItem28a2.Visible = True : MenuItem28a2.Text = list(28, 2)
        If list(29, 2) <> "" Then MenuItem29a2.Visible = True : MenuItem29a2.Text = list(29, 2)
        If list(30, 2) <> "" Then MenuItem30a2.Visible = True : MenuItem30a2.Text = list(30, 2)

        ' Each block turns on only the items whose slot holds text. A section with two entries
        ' shows MenuItemNa1 and MenuItemNa2, and every later block leaves its items hidden.
        If list(1, 3) <> "" Then MenuItem1a3.Visible = True : MenuItem1a3.Text = list(1, 3)
        If list(2, 3) <> "" Then MenuItem2a3.Visible = True : MenuItem2a3.Text = list(2, 3)
        If list(3, 3) <> "" Then MenuItem3a3.Visible = True : MenuItem3a3.Text = list(3, 3)
        If list(4, 3) <> "" Then MenuItem4a3.Visible = True : MenuItem4a3.Text = list(4, 3)
        If list(5, 3) <> "" Then MenuItem5a3.Visible = True : MenuItem5a3.Text = list(5, 3)
        If list(6, 3) <> "" Then MenuItem6a3.Visible = True : MenuItem6a3.Text = list(6, 3)
        If list(7, 3) <> "" Then MenuItem7a3.Visible = True : MenuItem7a3.Text = list(7, 3)
        If list(8, 3) <> "" Then MenuItem8a3.Visible = True : MenuItem8a3.Text = list(8, 3)
        If list(9, 3) <> "" Then MenuItem9a3.Visible = True : MenuItem9a3.Text = list(9, 3)
        If list(10, 3) <> "" Then MenuItem10a3.Visible = True : MenuItem10a3.Text = list(10, 3)
        If list(11, 3) <> "" Then MenuItem11a3.Visible = True : MenuItem11a3.Text = list(11, 3)
        If list(12, 3) <> "" Then MenuItem12a3.Visible = True : MenuItem12a3.Text = list(12, 3)
        If list(13, 3) <> "" Then MenuItem13a3.Visible = True : MenuItem13a3.Text = list(13, 3)
        If list(14, 3) <> "" Then MenuItem14a3.Visible = True : MenuItem14a3.Text = list(14, 3)
        If list(15, 3) <> "" Then MenuItem15a3.Visible = True : MenuItem15a3.Text = list(15, 3)
        If list(16, 3) <> "" Then MenuItem16a3.Visible = True : MenuItem16a3.Text = list(16, 3)
        If list(17, 3) <> "" Then MenuItem17a3.Visible = True : MenuItem17a3.Text = list(17, 3)
        If list(18, 3) <> "" Then MenuItem18a3.Visible = True : MenuItem18a3.Text = list(18, 3)
        If list(19, 3) <> "" Then MenuItem19a3.Visible = True : MenuItem19a3.Text = list(19, 3)
        If list(20, 3) <> "" Then MenuItem20a3.Visible = True : MenuItem20a3.Text = list(20, 3)
        If list(21, 3) <> "" Then MenuItem21a3.Visible = True : MenuItem21a3.Text = list(21, 3)
        If list(22, 3) <> "" Then MenuItem22a3.Visible = True : MenuItem22a3.Text = list(22, 3)
        If list(23, 3) <> "" Then MenuItem23a3.Visible = True : MenuItem23a3.Text = list(23, 3)
        If list(24, 3) <> "" Then MenuItem24a3.Visible = True : MenuItem24a3.Text = list(24, 3)
        If list(25, 3) <> "" Then MenuItem25a3.Visible = True : MenuItem25a3.Text = list(25, 3)
        If list(26, 3) <> "" Then MenuItem26a3.Visible = True : MenuItem26a3.Text = list(26, 3)
        If list(27, 3) <> "" Then MenuItem27a3.Visible = True : MenuItem27a3.Text = list(27, 3)
        If list(28, 3) <> "" Then MenuItem28a3.Visible = True : MenuItem28a3.Text = list(28, 3)
        If list(29, 3) <> "" Then MenuItem29a3.Visible = True : MenuItem29a3.Text = list(29, 3)
        If list(30, 3) <> "" Then MenuItem30a3.Visible = True : MenuItem30a3.Text = list(30, 3)

        If list(1, 4) <> "" Then MenuItem1a4.Visible = True : MenuItem1a4.Text = list(1, 4)
        If list(2, 4) <> "" Then MenuItem2a4.Visible = True : MenuItem2a4.Text = list(2, 4)
        If list(3, 4) <> "" Then MenuItem3a4.Visible = True : MenuItem3a4.Text = list(3, 4)
        If list(4, 4) <> "" Then MenuItem4a4.Visible = True : MenuItem4a4.Text = list(4, 4)
        If list(5, 4) <> "" Then MenuItem5a4.Visible = True : MenuItem5a4.Text = list(5, 4)
        If list(6, 4) <> "" Then MenuItem6a4.Visible = True : MenuItem6a4.Text = list(6, 4)
        If list(7, 4) <> "" Then MenuItem7a4.Visible = True : MenuItem7a4.Text = list(7, 4)
        If list(8, 4) <> "" Then MenuItem8a4.Visible = True : MenuItem8a4.Text = list(8, 4)
        If list(9, 4) <> "" Then MenuItem9a4.Visible = True : MenuItem9a4.Text = list(9, 4)
        If list(10, 4) <> "" Then MenuItem10a4.Visible = True : MenuItem10a4.Text = list(10, 4)
        If list(11, 4) <> "" Then MenuItem11a4.Visible = True : MenuItem11a4.Text = list(11, 4)
        If list(12, 4) <> "" Then MenuItem12a4.Visible = True : MenuItem12a4.Text = list(12, 4)
        If list(13, 4) <> "" Then MenuItem13a4.Visible = True : MenuItem13a4.Text = list(13, 4)
        If list(14, 4) <> "" Then MenuItem14a4.Visible = True : MenuItem14a4.Text = list(14, 4)
        If list(15, 4) <> "" Then MenuItem15a4.Visible = True : MenuItem15a4.Text = list(15, 4)
        If list(16, 4) <> "" Then MenuItem16a4.Visible = True : MenuItem16a4.Text = list(16, 4)
        If list(17, 4) <> "" Then MenuItem17a4.Visible = True : MenuItem17a4.Text = list(17, 4)
        If list(18, 4) <> "" Then MenuItem18a4.Visible = True : MenuItem18a4.Text = list(18, 4)
        If list(19, 4) <> "" Then MenuItem19a4.Visible = True : MenuItem19a4.Text = list(19, 4)
        If list(20, 4) <> "" Then MenuItem20a4.Visible = True : MenuItem20a4.Text = list(20, 4)
        If list(21, 4) <> "" Then MenuItem21a4.Visible = True : MenuItem21a4.Text = list(21, 4)
        If list(22, 4) <> "" Then MenuItem22a4.Visible = True : MenuItem22a4.Text = list(22, 4)
        If list(23, 4) <> "" Then MenuItem23a4.Visible = True : MenuItem23a4.Text = list(23, 4)
        If list(24, 4) <> "" Then MenuItem24a4.Visible = True : MenuItem24a4.Text = list(24, 4)
        If list(25, 4) <> "" Then MenuItem25a4.Visible = True : MenuItem25a4.Text = list(25, 4)
        If list(26, 4) <> "" Then MenuItem26a4.Visible = True : MenuItem26a4.Text = list(26, 4)
        If list(27, 4) <> "" Then MenuItem27a4.Visible = True : MenuItem27a4.Text = list(27, 4)
        If list(28, 4) <> "" Then MenuItem28a4.Visible = True : MenuItem28a4.Text = list(28, 4)
        If list(29, 4) <> "" Then MenuItem29a4.Visible = True : MenuItem29a4.Text = list(29, 4)
        If list(30, 4) <> "" Then MenuItem30a4.Visible = True : MenuItem30a4.Text = list(30, 4)

        ' The blocks are independent, so their order does not change the result. What matters is
        ' that they all run after the reset loop, which would otherwise hide the items they turn
        ' on.
        If list(1, 5) <> "" Then MenuItem1a5.Visible = True : MenuItem1a5.Text = list(1, 5)
        If list(2, 5) <> "" Then MenuItem2a5.Visible = True : MenuItem2a5.Text = list(2, 5)
        If list(3, 5) <> "" Then MenuItem3a5.Visible = True : MenuItem3a5.Text = list(3, 5)
        If list(4, 5) <> "" Then MenuItem4a5.Visible = True : MenuItem4a5.Text = list(4, 5)
        If list(5, 5) <> "" Then MenuItem5a5.Visible = True : MenuItem5a5.Text = list(5, 5)
        If list(6, 5) <> "" Then MenuItem6a5.Visible = True : MenuItem6a5.Text = list(6, 5)
        If list(7, 5) <> "" Then MenuItem7a5.Visible = True : MenuItem7a5.Text = list(7, 5)
        If list(8, 5) <> "" Then MenuItem8a5.Visible = True : MenuItem8a5.Text = list(8, 5)
        If list(9, 5) <> "" Then MenuItem9a5.Visible = True : MenuItem9a5.Text = list(9, 5)
        If list(10, 5) <> "" Then MenuItem10a5.Visible = True : MenuItem10a5.Text = list(10, 5)
        If list(11, 5) <> "" Then MenuItem11a5.Visible = True : MenuItem11a5.Text = list(11, 5)
        If list(12, 5) <> "" Then MenuItem12a5.Visible = True : MenuItem12a5.Text = list(12, 5)
        If list(13, 5) <> "" Then MenuItem13a5.Visible = True : MenuItem13a5.Text = list(13, 5)
        If list(14, 5) <> "" Then MenuItem14a5.Visible = True : MenuItem14a5.Text = list(14, 5)
        If list(15, 5) <> "" Then MenuItem15a5.Visible = True : MenuItem15a5.Text = list(15, 5)
        If list(16, 5) <> "" Then MenuItem16a5.Visible = True : MenuItem16a5.Text = list(16, 5)
        If list(17, 5) <> "" Then MenuItem17a5.Visible = True : MenuItem17a5.Text = list(17, 5)
        If list(18, 5) <> "" Then MenuItem18a5.Visible = True : MenuItem18a5.Text = list(18, 5)
        If list(19, 5) <> "" Then MenuItem19a5.Visible = True : MenuItem19a5.Text = list(19, 5)
        If list(20, 5) <> "" Then MenuItem20a5.Visible = True : MenuItem20a5.Text = list(20, 5)
        If list(21, 5) <> "" Then MenuItem21a5.Visible = True : MenuItem21a5.Text = list(21, 5)
        If list(22, 5) <> "" Then MenuItem22a5.Visible = True : MenuItem22a5.Text = list(22, 5)
        If list(23, 5) <> "" Then MenuItem23a5.Visible = True : MenuItem23a5.Text = list(23, 5)
        If list(24, 5) <> "" Then MenuItem24a5.Visible = True : MenuItem24a5.Text = list(24, 5)
        If list(25, 5) <> "" Then MenuItem25a5.Visible = True : MenuItem25a5.Text = list(25, 5)
        If list(26, 5) <> "" Then MenuItem26a5.Visible = True : MenuItem26a5.Text = list(26, 5)
        If list(27, 5) <> "" Then MenuItem27a5.Visible = True : MenuItem27a5.Text = list(27, 5)
        If list(28, 5) <> "" Then MenuItem28a5.Visible = True : MenuItem28a5.Text = list(28, 5)
        If list(29, 5) <> "" Then MenuItem29a5.Visible = True : MenuItem29a5.Text = list(29, 5)
        If list(30, 5) <> "" Then MenuItem30a5.Visible = True : MenuItem30a5.Text = list(30, 5)

        If list(1, 6) <> "" Then MenuItem1a6.Visible = True : MenuItem1a6.Text = list(1, 6)
        If list(2, 6) <> "" Then MenuItem2a6.Visible = True : MenuItem2a6.Text = list(2, 6)
        If list(3, 6) <> "" Then MenuItem3a6.Visible = True : MenuItem3a6.Text = list(3, 6)
        If list(4, 6) <> "" Then MenuItem4a6.Visible = True : MenuItem4a6.Text = list(4, 6)
        If list(5, 6) <> "" Then MenuItem5a6.Visible = True : MenuItem5a6.Text = list(5, 6)
        If list(6, 6) <> "" Then MenuItem6a6.Visible = True : MenuItem6a6.Text = list(6, 6)
        If list(7, 6) <> "" Then MenuItem7a6.Visible = True : MenuItem7a6.Text = list(7, 6)
        If list(8, 6) <> "" Then MenuItem8a6.Visible = True : MenuItem8a6.Text = list(8, 6)
        If list(9, 6) <> "" Then MenuItem9a6.Visible = True : MenuItem9a6.Text = list(9, 6)
        If list(10, 6) <> "" Then MenuItem10a6.Visible = True : MenuItem10a6.Text = list(10, 6)
        If list(11, 6) <> "" Then MenuItem11a6.Visible = True : MenuItem11a6.Text = list(11, 6)
        If list(12, 6) <> "" Then MenuItem12a6.Visible = True : MenuItem12a6.Text = list(12, 6)
        If list(13, 6) <> "" Then MenuItem13a6.Visible = True : MenuItem13a6.Text = list(13, 6)
        If list(14, 6) <> "" Then MenuItem14a6.Visible = True : MenuItem14a6.Text = list(14, 6)
        If list(15, 6) <> "" Then MenuItem15a6.Visible = True : MenuItem15a6.Text = list(15, 6)
        If list(16, 6) <> "" Then MenuItem16a6.Visible = True : MenuItem16a6.Text = list(16, 6)
        If list(17, 6) <> "" Then MenuItem17a6.Visible = True : MenuItem17a6.Text = list(17, 6)
        If list(18, 6) <> "" Then MenuItem18a6.Visible = True : MenuItem18a6.Text = list(18, 6)
        If list(19, 6) <> "" Then MenuItem19a6.Visible = True : MenuItem19a6.Text = list(19, 6)
        If list(20, 6) <> "" Then MenuItem20a6.Visible = True : MenuItem20a6.Text = list(20, 6)
        If list(21, 6) <> "" Then MenuItem21a6.Visible = True : MenuItem21a6.Text = list(21, 6)
        If list(22, 6) <> "" Then MenuItem22a6.Visible = True : MenuItem22a6.Text = list(22, 6)
        If list(23, 6) <> "" Then MenuItem23a6.Visible = True : MenuItem23a6.Text = list(23, 6)
        If list(24, 6) <> "" Then MenuItem24a6.Visible = True : MenuItem24a6.Text = list(24, 6)
        If list(25, 6) <> "" Then MenuItem25a6.Visible = True : MenuItem25a6.Text = list(25, 6)
        If list(26, 6) <> "" Then MenuItem26a6.Visible = True : MenuItem26a6.Text = list(26, 6)
        If list(27, 6) <> "" Then MenuItem27a6.Visible = True : MenuItem27a6.Text = list(27, 6)
        If list(28, 6) <> "" Then MenuItem28a6.Visible = True : MenuItem28a6.Text = list(28, 6)
        If list(29, 6) <> "" Then MenuItem29a6.Visible = True : MenuItem29a6.Text = list(29, 6)
        If list(30, 6) <> "" Then MenuItem30a6.Visible = True : MenuItem30a6.Text = list(30, 6)

        ' Rows grown by the ReDim beyond 30, and slots beyond 10, are never read by these blocks.
        ' Only the fixed grid of rows 1 to 30 and slots 1 to 10 reaches the menu.
        If list(1, 7) <> "" Then MenuItem1a7.Visible = True : MenuItem1a7.Text = list(1, 7)
        If list(2, 7) <> "" Then MenuItem2a7.Visible = True : MenuItem2a7.Text = list(2, 7)
        If list(3, 7) <> "" Then MenuItem3a7.Visible = True : MenuItem3a7.Text = list(3, 7)
        If list(4, 7) <> "" Then MenuItem4a7.Visible = True : MenuItem4a7.Text = list(4, 7)
        If list(5, 7) <> "" Then MenuItem5a7.Visible = True : MenuItem5a7.Text = list(5, 7)
        If list(6, 7) <> "" Then MenuItem6a7.Visible = True : MenuItem6a7.Text = list(6, 7)
        If list(7, 7) <> "" Then MenuItem7a7.Visible = True : MenuItem7a7.Text = list(7, 7)
        If list(8, 7) <> "" Then MenuItem8a7.Visible = True : MenuItem8a7.Text = list(8, 7)
        If list(9, 7) <> "" Then MenuItem9a7.Visible = True : MenuItem9a7.Text = list(9, 7)
        If list(10, 7) <> "" Then MenuItem10a7.Visible = True : MenuItem10a7.Text = list(10, 7)
        If list(11, 7) <> "" Then MenuItem11a7.Visible = True : MenuItem11a7.Text = list(11, 7)
        If list(12, 7) <> "" Then MenuItem12a7.Visible = True : MenuItem12a7.Text = list(12, 7)
        If list(13, 7) <> "" Then MenuItem13a7.Visible = True : MenuItem13a7.Text = list(13, 7)
        If list(14, 7) <> "" Then MenuItem14a7.Visible = True : MenuItem14a7.Text = list(14, 7)
        If list(15, 7) <> "" Then MenuItem15a7.Visible = True : MenuItem15a7.Text = list(15, 7)
        If list(16, 7) <> "" Then MenuItem16a7.Visible = True : MenuItem16a7.Text = list(16, 7)
        If list(17, 7) <> "" Then MenuItem17a7.Visible = True : MenuItem17a7.Text = list(17, 7)
        If list(18, 7) <> "" Then MenuItem18a7.Visible = True : MenuItem18a7.Text = list(18, 7)
        If list(19, 7) <> "" Then MenuItem19a7.Visible = True : MenuItem19a7.Text = list(19, 7)
        If list(20, 7) <> "" Then MenuItem20a7.Visible = True : MenuItem20a7.Text = list(20, 7)
        If list(21, 7) <> "" Then MenuItem21a7.Visible = True : MenuItem21a7.Text = list(21, 7)
        If list(22, 7) <> "" Then MenuItem22a7.Visible = True : MenuItem22a7.Text = list(22, 7)
        If list(23, 7) <> "" Then MenuItem23a7.Visible = True : MenuItem23a7.Text = list(23, 7)
        If list(24, 7) <> "" Then MenuItem24a7.Visible = True : MenuItem24a7.Text = list(24, 7)
        If list(25, 7) <> "" Then MenuItem25a7.Visible = True : MenuItem25a7.Text = list(25, 7)
        If list(26, 7) <> "" Then MenuItem26a7.Visible = True : MenuItem26a7.Text = list(26, 7)
        If list(27, 7) <> "" Then MenuItem27a7.Visible = True : MenuItem27a7.Text = list(27, 7)
        If list(28, 7) <> "" Then MenuItem28a7.Visible = True : MenuItem28a7.Text = list(28, 7)
        If list(29, 7) <> "" Then MenuItem29a7.Visible = True : MenuItem29a7.Text = list(29, 7)
        If list(30, 7) <> "" Then MenuItem30a7.Visible = True : MenuItem30a7.Text = list(30, 7)

        If list(1, 8) <> "" Then MenuItem1a8.Visible = True : MenuItem1a8.Text = list(1, 8)
        If list(2, 8) <> "" Then MenuItem2a8.Visible = True : MenuItem2a8.Text = list(2, 8)
        If list(3, 8) <> "" Then MenuItem3a8.Visible = True : MenuItem3a8.Text = list(3, 8)
        If list(4, 8) <> "" Then MenuItem4a8.Visible = True : MenuItem4a8.Text = list(4, 8)
        If list(5, 8) <> "" Then MenuItem5a8.Visible = True : MenuItem5a8.Text = list(5, 8)
        If list(6, 8) <> "" Then MenuItem6a8.Visible = True : MenuItem6a8.Text = list(6, 8)
        If list(7, 8) <> "" Then MenuItem7a8.Visible = True : MenuItem7a8.Text = list(7, 8)
        If list(8, 8) <> "" Then MenuItem8a8.Visible = True : MenuItem8a8.Text = list(8, 8)
        If list(9, 8) <> "" Then MenuItem9a8.Visible = True : MenuItem9a8.Text = list(9, 8)
        If list(10, 8) <> "" Then MenuItem10a8.Visible = True : MenuItem10a8.Text = list(10, 8)
        If list(11, 8) <> "" Then MenuItem11a8.Visible = True : MenuItem11a8.Text = list(11, 8)
        If list(12, 8) <> "" Then MenuItem12a8.Visible = True : MenuItem12a8.Text = list(12, 8)
        If list(13, 8) <> "" Then MenuItem13a8.Visible = True : MenuItem13a8.Text = list(13, 8)
        If list(14, 8) <> "" Then MenuItem14a8.Visible = True : MenuItem14a8.Text = list(14, 8)
        If list(15, 8) <> "" Then MenuItem15a8.Visible = True : MenuItem15a8.Text = list(15, 8)
        If list(16, 8) <> "" Then MenuItem16a8.Visible = True : MenuItem16a8.Text = list(16, 8)
        If list(17, 8) <> "" Then MenuItem17a8.Visible = True : MenuItem17a8.Text = list(17, 8)
        If list(18, 8) <> "" Then MenuItem18a8.Visible = True : MenuItem18a8.Text = list(18, 8)
        If list(19, 8) <> "" Then MenuItem19a8.Visible = True : MenuItem19a8.Text = list(19, 8)
        If list(20, 8) <> "" Then MenuItem20a8.Visible = True : MenuItem20a8.Text = list(20, 8)
        If list(21, 8) <> "" Then MenuItem21a8.Visible = True : MenuItem21a8.Text = list(21, 8)
        If list(22, 8) <> "" Then MenuItem22a8.Visible = True : MenuItem22a8.Text = list(22, 8)
        If list(23, 8) <> "" Then MenuItem23a8.Visible = True : MenuItem23a8.Text = list(23, 8)
        If list(24, 8) <> "" Then MenuItem24a8.Visible = True : MenuItem24a8.Text = list(24, 8)
        If list(25, 8) <> "" Then MenuItem25a8.Visible = True : MenuItem25a8.Text = list(25, 8)
        If list(26, 8) <> "" Then MenuItem26a8.Visible = True : MenuItem26a8.Text = list(26, 8)
        If list(27, 8) <> "" Then MenuItem27a8.Visible = True : MenuItem27a8.Text = list(27, 8)
        If list(28, 8) <> "" Then MenuItem28a8.Visible = True : MenuItem28a8.Text = list(28, 8)
        If list(29, 8) <> "" Then MenuItem29a8.Visible = True : MenuItem29a8.Text = list(29, 8)
        If list(30, 8) <> "" Then MenuItem30a8.Visible = True : MenuItem30a8.Text = list(30, 8)

        ' Slot 9 is filled only when a section has at least nine lines after its heading, blank
        ' ones included, since blank lines also take slot numbers.
        If list(1, 9) <> "" Then MenuItem1a9.Visible = True : MenuItem1a9.Text = list(1, 9)
        If list(2, 9) <> "" Then MenuItem2a9.Visible = True : MenuItem2a9.Text = list(2, 9)
        If list(3, 9) <> "" Then MenuItem3a9.Visible = True : MenuItem3a9.Text = list(3, 9)
        If list(4, 9) <> "" Then MenuItem4a9.Visible = True : MenuItem4a9.Text = list(4, 9)
        If list(5, 9) <> "" Then MenuItem5a9.Visible = True : MenuItem5a9.Text = list(5, 9)
        If list(6, 9) <> "" Then MenuItem6a9.Visible = True : MenuItem6a9.Text = list(6, 9)
        If list(7, 9) <> "" Then MenuItem7a9.Visible = True : MenuItem7a9.Text = list(7, 9)
        If list(8, 9) <> "" Then MenuItem8a9.Visible = True : MenuItem8a9.Text = list(8, 9)
        If list(9, 9) <> "" Then MenuItem9a9.Visible = True : MenuItem9a9.Text = list(9, 9)
        If list(10, 9) <> "" Then MenuItem10a9.Visible = True : MenuItem10a9.Text = list(10, 9)
        If list(11, 9) <> "" Then MenuItem11a9.Visible = True : MenuItem11a9.Text = list(11, 9)
        If list(12, 9) <> "" Then MenuItem12a9.Visible = True : MenuItem12a9.Text = list(12, 9)
        If list(13, 9) <> "" Then MenuItem13a9.Visible = True : MenuItem13a9.Text = list(13, 9)
        If list(14, 9) <> "" Then MenuItem14a9.Visible = True : MenuItem14a9.Text = list(14, 9)
        If list(15, 9) <> "" Then MenuItem15a9.Visible = True : MenuItem15a9.Text = list(15, 9)
        If list(16, 9) <> "" Then MenuItem16a9.Visible = True : MenuItem16a9.Text = list(16, 9)
        If list(17, 9) <> "" Then MenuItem17a9.Visible = True : MenuItem17a9.Text = list(17, 9)
        If list(18, 9) <> "" Then MenuItem18a9.Visible = True : MenuItem18a9.Text = list(18, 9)
        If list(19, 9) <> "" Then MenuItem19a9.Visible = True : MenuItem19a9.Text = list(19, 9)
        If list(20, 9) <> "" Then MenuItem20a9.Visible = True : MenuItem20a9.Text = list(20, 9)
        If list(21, 9) <> "" Then MenuItem21a9.Visible = True : MenuItem21a9.Text = list(21, 9)
        If list(22, 9) <> "" Then MenuItem22a9.Visible = True : MenuItem22a9.Text = list(22, 9)
        If list(23, 9) <> "" Then MenuItem23a9.Visible = True : MenuItem23a9.Text = list(23, 9)
        If list(24, 9) <> "" Then MenuItem24a9.Visible = True : MenuItem24a9.Text = list(24, 9)
        If list(25, 9) <> "" Then MenuItem25a9.Visible = True : MenuItem25a9.Text = list(25, 9)
        If list(26, 9) <> "" Then MenuItem26a9.Visible = True : MenuItem26a9.Text = list(26, 9)
        If list(27, 9) <> "" Then MenuItem27a9.Visible = True : MenuItem27a9.Text = list(27, 9)
        If list(28, 9) <> "" Then MenuItem28a9.Visible = True : MenuItem28a9.Text = list(28, 9)
        If list(29, 9) <> "" Then MenuItem29a9.Visible = True : MenuItem29a9.Text = list(29, 9)
        If list(30, 9) <> "" Then MenuItem30a9.Visible = True : MenuItem30a9.Text = list(30, 9)

        ' Slot 10 is the last one copied. In a section with 11 lines after its heading, the
        ' eleventh is stored in slot 11 and appears in TextBox1 but in no menu item.
        If list(1, 10) <> "" Then MenuItem1a10.Visible = True : MenuItem1a10.Text = list(1, 10)
        If list(2, 10) <> "" Then MenuItem2a10.Visible = True : MenuItem2a10.Text = list(2, 10)
        If list(3, 10) <> "" Then MenuItem3a10.Visible = True : MenuItem3a10.Text = list(3, 10)
        If list(4, 10) <> "" Then MenuItem4a10.Visible = True : MenuItem4a10.Text = list(4, 10)
        If list(5, 10) <> "" Then MenuItem5a10.Visible = True : MenuItem5a10.Text = list(5, 10)
        If list(6, 10) <> "" Then MenuItem6a10.Visible = True : MenuItem6a10.Text = list(6, 10)
        If list(7, 10) <> "" Then MenuItem7a10.Visible = True : MenuItem7a10.Text = list(7, 10)
        If list(8, 10) <> "" Then MenuItem8a10.Visible = True : MenuItem8a10.Text = list(8, 10)
        If list(9, 10) <> "" Then MenuItem9a10.Visible = True : MenuItem9a10.Text = list(9, 10)
        If list(10, 10) <> "" Then MenuItem10a10.Visible = True : MenuItem10a10.Text = list(10, 10)
        If list(11, 10) <> "" Then MenuItem11a10.Visible = True : MenuItem11a10.Text = list(11, 10)
        If list(12, 10) <> "" Then MenuItem12a10.Visible = True : MenuItem12a10.Text = list(12, 10)
        If list(13, 10) <> "" Then MenuItem13a10.Visible = True : MenuItem13a10.Text = list(13, 10)
        If list(14, 10) <> "" Then MenuItem14a10.Visible = True : MenuItem14a10.Text = list(14, 10)
        If list(15, 10) <> "" Then MenuItem15a10.Visible = True : MenuItem15a10.Text = list(15, 10)
        If list(16, 10) <> "" Then MenuItem16a10.Visible = True : MenuItem16a10.Text = list(16, 10)
        If list(17, 10) <> "" Then MenuItem17a10.Visible = True : MenuItem17a10.Text = list(17, 10)
        If list(18, 10) <> "" Then MenuItem18a10.Visible = True : MenuItem18a10.Text = list(18, 10)
        If list(19, 10) <> "" Then MenuItem19a10.Visible = True : MenuItem19a10.Text = list(19, 10)
        If list(20, 10) <> "" Then MenuItem20a10.Visible = True : MenuItem20a10.Text = list(20, 10)
        If list(21, 10) <> "" Then MenuItem21a10.Visible = True : MenuItem21a10.Text = list(21, 10)
        If list(22, 10) <> "" Then MenuItem22a10.Visible = True : MenuItem22a10.Text = list(22, 10)
        If list(23, 10) <> "" Then MenuItem23a10.Visible = True : MenuItem23a10.Text = list(23, 10)
        If list(24, 10) <> "" Then MenuItem24a10.Visible = True : MenuItem24a10.Text = list(24, 10)
        If list(25, 10) <> "" Then MenuItem25a10.Visible = True : MenuItem25a10.Text = list(25, 10)
        If list(26, 10) <> "" Then MenuItem26a10.Visible = True : MenuItem26a10.Text = list(26, 10)
        If list(27, 10) <> "" Then MenuItem27a10.Visible = True : MenuItem27a10.Text = list(27, 10)
        If list(28, 10) <> "" Then MenuItem28a10.Visible = True : MenuItem28a10.Text = list(28, 10)
        If list(29, 10) <> "" Then MenuItem29a10.Visible = True : MenuItem29a10.Text = list(29, 10)
        ' After this last block the method ends without showing the form or turning Timer1 back
        ' on. TextBox1 and the menu items keep what was set here.
        If list(30, 10) <> "" Then MenuItem30a10.Visible = True : MenuItem30a10.Text = list(30, 10)
    End Sub
End Class
