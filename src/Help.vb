''' <summary>The user manual: a short, read-only guide to the menus and screens.</summary>
Public Class Help

    ''' <summary>
    ''' Runs when the form loads, which first happens when frmMain's User Manual menu item calls
    ''' Help.Show. The manual text is built here in code, not read from a file or the database, so
    ''' changing the manual means editing this array.
    ''' </summary>
    Private Sub Help_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Assigning Lines replaces the box's whole text, one array element per line, in order. The
        ' empty strings become the blank lines between sections. Each section is a single element,
        ' so it appears as one long line unless the box wraps words. The menu names and defaults
        ' described here are plain text that nothing checks against the code, so they must be
        ' updated by hand when menus or behaviour change.
        TextBox1.Lines = New String() { _
            "USER MANUAL", _
            "", _
            "LOGIN: Login, then enter the login password. A new installation's password is 1234; change it at once. Exit > Logout locks the menus again; Exit > Close leaves the program.", _
            "", _
            "ACTIVATION: the program runs as a demonstration until it is activated; call the numbers under Help to activate. Activation > Change Password and Change Reset Code ask for the manager code (4321 on a new installation): the first changes the login and delete passwords, the second the manager code.", _
            "", _
            "SETTING UP: Records > Class Streams names the six streams (manager code). Records > Subject Comments sets the subjects, the exam names, the grading and the motto. Reports > Set Term and Year asks for the login password, then offers the year and the term; a new year promotes every student one class. Reports > School Details and School Photo store the school's address and badge, which head the reports.", _
            "", _
            "STUDENTS: with an exam chosen on the main screen, Register adds a student with the next free admission number: pick the class and the stream, enter the name and save. Records > Student details lists the students of a class and stream for editing; SAVE keeps the edits, QUIT leaves, EXPORT writes the rows shown to an Excel workbook. Tick the paste box to paste a table copied from Word or Excel: a whole class of new students, or one column of details from the selected row down. Records > Delete removes the students selected (never the reference row 0), with their photos and past performance. Reports > Students Photo adds or replaces a student's photo.", _
            "", _
            "MARKS: choose the exam on the main screen, type the admission number and click GO! Enter the marks out of the exam's maximum and save. The subject boxes convert attendance days to a mark and rescale marks to the exam's maximum.", _
            "", _
            "REPORTS: Reports > Mark entry and reports: pick a class; the totals and the class and stream positions of the exam chosen on the main screen are stored and the report forms are shown for printing. Reports > Past performance keeps the performance history.", _
            "", _
            "Close all other windows before leaving."}
    End Sub
End Class
