''' <summary>
''' Bell Reminder Main Code
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Closing this form is the only exit path shown in this class; unlike the edit and save
    ''' handlers below, this handler has no Handles clause.
    ''' </summary>
    Private Sub PictureBox22_Click(sender As Object, e As EventArgs)
        Close()
    End Sub


    ''' <summary>
    ''' Minimizing only changes the window state, so the text boxes keep their contents, including
    ''' any unsaved edits.
    ''' </summary>
    Private Sub PictureBox23_Click(sender As Object, e As EventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' AboutBox1 is reached through the Visual Basic default form instance, and Show opens it
    ''' without blocking this form.
    ''' </summary>
    Private Sub PictureBox24_Click(sender As Object, e As EventArgs)
        AboutBox1.Show()
    End Sub

    ''' <summary>
    ''' The constructor loads ten reminder slots from files named R1.br to R10.br in the user's
    ''' application data folder. InitializeComponent must run first, because the text boxes assigned
    ''' below are created there. Reads use "/" and creation uses "\"; Windows accepts both as
    ''' separators.
    ''' </summary>
    Sub New()

        InitializeComponent()
        Try
            ' Any exception from this read creates, as empty text, whichever of the ten files are
            ' missing, and keeps the others, before loading continues.
            TextBox1.Text = System.IO.File.ReadAllText(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData + "/R1.br")
        Catch ex As Exception
            System.IO.File.AppendAllText(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData + "\R1.br", "")
            System.IO.File.AppendAllText(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData + "\R2.br", "")
            System.IO.File.AppendAllText(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData + "\R3.br", "")
            System.IO.File.AppendAllText(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData + "\R4.br", "")
            System.IO.File.AppendAllText(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData + "\R5.br", "")
            System.IO.File.AppendAllText(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData + "\R6.br", "")
            System.IO.File.AppendAllText(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData + "\R7.br", "")
            System.IO.File.AppendAllText(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData + "\R8.br", "")
            System.IO.File.AppendAllText(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData + "\R9.br", "")
            System.IO.File.AppendAllText(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData + "\R10.br", "")

        End Try

        ' These nine reads sit outside the Try, so an error while reading R2.br to R10.br is not
        ' caught here and leaves the constructor.
        TextBox2.Text = System.IO.File.ReadAllText(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData + "/R2.br")
        TextBox3.Text = System.IO.File.ReadAllText(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData + "/R3.br")
        TextBox4.Text = System.IO.File.ReadAllText(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData + "/R4.br")
        TextBox5.Text = System.IO.File.ReadAllText(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData + "/R5.br")
        TextBox6.Text = System.IO.File.ReadAllText(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData + "/R6.br")
        TextBox7.Text = System.IO.File.ReadAllText(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData + "/R7.br")
        ' The numbering shifts here: slot 8 loads into TextBox9, slot 9 into TextBox10 and slot 10
        ' into TextBox11. No file loads into TextBox8.
        TextBox9.Text = System.IO.File.ReadAllText(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData + "/R8.br")
        TextBox10.Text = System.IO.File.ReadAllText(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData + "/R9.br")
        TextBox11.Text = System.IO.File.ReadAllText(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData + "/R10.br")
    End Sub


    ''' <summary>
    ''' Runs control.exe with timedate.cpl, which opens the Windows Date and Time settings panel.
    ''' </summary>
    Private Sub ManageDateAndHourToolStripMenuItem_Click(sender As Object, e As EventArgs)
        System.Diagnostics.Process.Start("control.exe", "timedate.cpl")

    End Sub

    ''' <summary>
    ''' Opens the same Date and Time panel as the menu item above, so both entry points behave
    ''' identically.
    ''' </summary>
    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs)
        System.Diagnostics.Process.Start("control.exe", "timedate.cpl")
    End Sub

    ''' <summary>
    ''' Each slot n pairs an edit button n with a save button n+10. The edit button unlocks its text
    ''' box and hides itself until the matching save brings it back.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        TextBox1.ReadOnly = False
        Button1.Hide()
        
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        ' WriteAllText replaces the whole file with the current text, so clearing the box and
        ' saving leaves an empty R1.br. This save button is never hidden here, so it also works
        ' while the box is still read-only.
        System.IO.File.WriteAllText(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData + "/R1.br", TextBox1.Text)
        TextBox1.ReadOnly = True
        Button1.Show()
        
    End Sub

    ''' <summary>
    ''' Slot 2 follows the same pattern: Button2 unlocks TextBox2, and Button12 saves it.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        TextBox2.ReadOnly = False
        Button2.Hide()
        
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        ' Saves to R2.br, the same file the constructor reads into TextBox2 at the next start.
        System.IO.File.WriteAllText(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData + "/R2.br", TextBox2.Text)
        TextBox2.ReadOnly = True
        Button2.Show()
        
    End Sub

    ''' <summary>
    ''' Slot 3 pairs Button3 with save Button13.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        TextBox3.ReadOnly = False
        Button3.Hide()
        
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        System.IO.File.WriteAllText(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData + "/R3.br", TextBox3.Text)
        TextBox3.ReadOnly = True
        Button3.Show()
        
    End Sub

    ''' <summary>
    ''' Slot 4 pairs Button4 with save Button14.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        TextBox4.ReadOnly = False
        Button4.Hide()
        
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        System.IO.File.WriteAllText(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData + "/R4.br", TextBox4.Text)
        TextBox4.ReadOnly = True
        Button4.Show()
        
    End Sub

    ''' <summary>
    ''' Slot 5 pairs Button5 with save Button15.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        TextBox5.ReadOnly = False
        Button5.Hide()
        
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        System.IO.File.WriteAllText(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData + "/R5.br", TextBox5.Text)
        TextBox5.ReadOnly = True
        Button5.Show()
        
    End Sub

    ''' <summary>
    ''' Slot 6 pairs Button6 with save Button16.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        TextBox6.ReadOnly = False
        Button6.Hide()
        
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        System.IO.File.WriteAllText(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData + "/R6.br", TextBox6.Text)
        TextBox6.ReadOnly = True
        Button6.Show()
        
    End Sub

    ''' <summary>
    ''' Slot 7 pairs Button7 with save Button17.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        TextBox7.ReadOnly = False
        Button7.Hide()
        
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        System.IO.File.WriteAllText(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData + "/R7.br", TextBox7.Text)
        TextBox7.ReadOnly = True
        Button7.Show()
        
    End Sub

    ''' <summary>
    ''' Button8 unlocks TextBox9, not TextBox8, matching the shifted load order in the constructor.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        TextBox9.ReadOnly = False
        Button8.Hide()
        
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        ' Slot 8 text comes from TextBox9 and goes to R8.br, keeping it the same file the
        ' constructor loads into TextBox9.
        System.IO.File.WriteAllText(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData + "/R8.br", TextBox9.Text)
        TextBox9.ReadOnly = True
        Button8.Show()
        
    End Sub

    ''' <summary>
    ''' Slot 9 pairs Button9 with TextBox10 and the R9.br file.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        TextBox10.ReadOnly = False
        Button9.Hide()
        
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        System.IO.File.WriteAllText(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData + "/R9.br", TextBox10.Text)
        TextBox10.ReadOnly = True
        Button9.Show()
        
    End Sub

    ''' <summary>
    ''' For the last slot, Button10 unlocks TextBox11, and Button20 writes TextBox11 to R10.br and
    ''' shows Button10 again.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        TextBox11.ReadOnly = False
        Button10.Hide()
        
    End Sub

    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        System.IO.File.WriteAllText(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData + "/R10.br", TextBox11.Text)
        TextBox11.ReadOnly = True
        Button10.Show()
        
    End Sub

    ''' <summary>
    ''' Opens the same about box as the picture-box handler, through the same default instance.
    ''' </summary>
    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        AboutBox1.Show()
    End Sub
End Class
