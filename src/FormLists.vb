''' <summary>
''' The lists that TeamEditor and TeamCreator fill when they load: the preset stadiums from
''' stadiums.txt beside the program, and the first and last name lists.
''' </summary>
Module FormLists

    ''' <summary>
    ''' Fills presetplacelist with the first field of each 28-field stadium, keeping every field in
    ''' wraw for the list's SelectedIndexChanged handler.
    ''' </summary>
    Sub FillStadiums(presetplacelist As ComboBox)
        ' youcanrun stays False while presetplacelist is cleared and refilled, and is set True
        ' only once the list is complete.
        youcanrun = False
        presetplacelist.Items.Clear()
        Dim readBACKTEXT As New IO.StreamReader(Application.StartupPath + "\stadiums.txt")
        Dim backtextTEMP As String = ""
        ' Lines are joined with no separator, so each line of stadiums.txt must end with a comma
        ' or its last field fuses with the first field of the next line.
        Do While readBACKTEXT.Peek <> -1
            backtextTEMP = backtextTEMP + readBACKTEXT.ReadLine()
        Loop
        readBACKTEXT.Close()
        wraw = backtextTEMP.Split(",")
        Dim dd As Integer = 0
        Dim ee As Integer = 0
        ' This empty loop only leaves ee at UBound(wraw) + 1, the number of pieces, which bounds
        ' the loop below.
        For ee = 0 To UBound(wraw)

        Next
        ' Each stadium takes 28 comma-separated fields, and its first field becomes the list
        ' entry. With two records and a final comma there are 57 pieces, so ee is 57 and dd visits
        ' 0, 28 and 56. Piece 56 is the empty text after the last comma.
        For dd = 0 To ee Step 28
            presetplacelist.Items.Add(wraw(dd))
        Next
        ' Drops the last entry added, which is the piece after the final record rather than a
        ' stadium name.
        presetplacelist.Items.RemoveAt(presetplacelist.Items.Count - 1)
        youcanrun = True
    End Sub

    ''' <summary>
    ''' Fills firstname and lastname from the name resources, with firstnameCount and LN their counts.
    ''' </summary>
    Sub FillNames()
        firstnameCount = 0
        ' Splits on CR LF, the resource's line ends, whatever the platform's own new line is.
        ' StringSplitOptions.None keeps blank lines, including an empty last entry after a
        ' trailing line break.
        firstname = My.Resources.malefirstnames.Split({vbCrLf}, StringSplitOptions.None)
        ' Leaves firstnameCount one past the last index, which equals the number of entries: three names
        ' give firstnameCount = 3.
        For firstnameCount = 0 To UBound(firstname)

        Next
        LN = 0
        lastname = My.Resources.Lastnames.Split({vbCrLf}, StringSplitOptions.None)
        ' Leaves LN at the count of last names in the same way.
        For LN = 0 To UBound(lastname)

        Next
    End Sub
End Module
