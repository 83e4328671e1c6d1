''' <summary>
''' Lets the user pick one of 42 numbered picture boxes and passes the choice to HotSpotForm. Load
''' sets the window's position and its stacking order, then fills PictureBox1 to PictureBox38 with
''' bitmaps made from icon resources. A click on PictureBoxN hides the window, writes N into
''' IconIndex, then calls HotSpotForm.IconActive followed by HotSpotForm.IconInactive. MouseDown
''' gives the pressed box a sunken Fixed3D border, and every Paint of the form sets all 42 borders
''' back to None, so the pressed look lasts only until the next repaint. LinkLabel1 closes the
''' window without touching IconIndex.
''' </summary>
Public Class FrmIcons

    ''' <summary>
    ''' Runs on the first showing of this form instance. The click handlers only Hide the form, so
    ''' showing the same instance again reuses the position and images set here instead of computing
    ''' them again. The right-alignment below uses the form's width at that moment.
    ''' </summary>
    Private Sub FrmIcons_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Keeps the picker above windows that are not topmost, so it is not covered when focus
        ' moves elsewhere while it is open.
        Me.TopMost = True
        ' The top edge goes 150 pixels below HotSpotForm's top edge. For example, HotSpotForm.Top
        ' = 100 gives Top = 250.
        Me.Top = HotSpotForm.Top + 150
        ' Aligns the right edges. With HotSpotForm.Left = 200, HotSpotForm.Width = 400 and
        ' Me.Width = 300, Left = 600 - 300 = 300, so both forms end at x = 600. A form wider than
        ' HotSpotForm reaches past HotSpotForm's left edge instead.
        Me.Left = (HotSpotForm.Left + HotSpotForm.Width) - Me.Width
        ' Each resource is an Icon, and ToBitmap converts it to the Image that PictureBox.Image
        ' takes; each call creates a new Bitmap. The box numbers matter because the click handler
        ' of PictureBoxN stores N in IconIndex. Moving a resource to a different box changes which
        ' picture the user sees for a given IconIndex value, while the index itself stays the
        ' same.
        PictureBox1.Image = My.Resources.hd2.ToBitmap
        PictureBox2.Image = My.Resources.hd3.ToBitmap
        PictureBox3.Image = My.Resources.hd4.ToBitmap
        PictureBox4.Image = My.Resources.hd5.ToBitmap
        PictureBox5.Image = My.Resources.hd6.ToBitmap
        PictureBox6.Image = My.Resources.hd7.ToBitmap
        PictureBox7.Image = My.Resources.hdon.ToBitmap
        PictureBox8.Image = My.Resources.hdonred.ToBitmap
        PictureBox9.Image = My.Resources.chdon.ToBitmap
        PictureBox10.Image = My.Resources.hd1a.ToBitmap
        PictureBox11.Image = My.Resources.bluegreenon.ToBitmap
        PictureBox12.Image = My.Resources.rozon.ToBitmap
        PictureBox13.Image = My.Resources.greenon.ToBitmap
        PictureBox14.Image = My.Resources.rgreenon.ToBitmap
        PictureBox15.Image = My.Resources.onon.ToBitmap
        PictureBox16.Image = My.Resources.lightredon.ToBitmap
        PictureBox17.Image = My.Resources.activityon.ToBitmap
        PictureBox18.Image = My.Resources.twinon.ToBitmap
        PictureBox19.Image = My.Resources.c.ToBitmap
        PictureBox20.Image = My.Resources.Shield_Red.ToBitmap
        PictureBox21.Image = My.Resources.pushpincolor.ToBitmap
        PictureBox22.Image = My.Resources.Yellow_HDD.ToBitmap
        PictureBox23.Image = My.Resources.samsung_logo.ToBitmap
        PictureBox24.Image = My.Resources.seagate_logo.ToBitmap
        PictureBox25.Image = My.Resources.wd_logo_c.ToBitmap
        PictureBox26.Image = My.Resources.hitachi_logo_red.ToBitmap
        PictureBox27.Image = My.Resources.Quantum_logo.ToBitmap
        PictureBox28.Image = My.Resources.plextor_logo.ToBitmap
        PictureBox29.Image = My.Resources.ocz_logo.ToBitmap
        PictureBox30.Image = My.Resources.toshiba_logo_red.ToBitmap
        PictureBox31.Image = My.Resources.Maxtor.ToBitmap
        PictureBox32.Image = My.Resources.verbatim_logo.ToBitmap
        PictureBox33.Image = My.Resources.lacie_logo.ToBitmap
        PictureBox34.Image = My.Resources.LgLogo.ToBitmap
        PictureBox35.Image = My.Resources.Kingston_logo_color.ToBitmap
        PictureBox36.Image = My.Resources.intel_logo_color.ToBitmap
        PictureBox37.Image = My.Resources.hp_logo_1_color.ToBitmap
        ' PictureBox38 is the last box filled here. PictureBox39 to PictureBox42 get no image from
        ' this method, yet they still have click, MouseDown and border-reset handling below.
        PictureBox38.Image = My.Resources.CorsairLogo_Stacked_RGB.ToBitmap
    End Sub
     
    ''' <summary>
    ''' Every click handler follows the same three steps: hide, store the box number, notify
    ''' HotSpotForm. By the time Click fires, the MouseDown on the same box has already sunk its
    ''' border.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Hide keeps this instance alive, unlike Close, so it can be shown again with its contents
        ' intact and without another Load. The sunken border from MouseDown stays on the hidden
        ' form until it next paints.
        Hide()
        ' The value is the box number, in the range 1 to 42. It is written before the two
        ' HotSpotForm calls, so any code they run sees the new choice.
        IconIndex = 1
        ' Each handler calls IconActive before IconInactive. Keep that order, and include both
        ' calls in any new handler, so that every box triggers the same sequence in HotSpotForm.
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Hide()
        IconIndex = 2
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    ''' <summary>
    ''' The handlers for 4 and 3 sit out of numeric order, as do the later runs 30 down to 25, 36
    ''' down to 31 and 42 down to 37. Only the Handles clause and the literal assigned to IconIndex
    ''' tie a handler to its box. When editing, check that these two agree rather than relying on
    ''' position in the file.
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        Hide()
        IconIndex = 4
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Hide()
        IconIndex = 3
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        Hide()
        IconIndex = 6
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        Hide()
        IconIndex = 5
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        Hide()
        IconIndex = 7
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        Hide()
        IconIndex = 8
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        Hide()
        IconIndex = 9
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        Hide()
        IconIndex = 10
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        Hide()
        IconIndex = 11
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click
        Hide()
        IconIndex = 12
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    Private Sub PictureBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.Click
        Hide()
        IconIndex = 13
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    Private Sub PictureBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox14.Click
        Hide()
        IconIndex = 14
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    Private Sub PictureBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox15.Click
        Hide()
        IconIndex = 15
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    Private Sub PictureBox16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox16.Click
        Hide()
        IconIndex = 16
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    Private Sub PictureBox17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox17.Click
        Hide()
        IconIndex = 17
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    Private Sub PictureBox18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox18.Click
        Hide()
        IconIndex = 18
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub


    ''' <summary>
    ''' The MouseDown handlers only switch the border to Fixed3D to give a pressed look. Nothing on
    ''' MouseUp restores it. A press released outside the box raises no Click, so that box stays
    ''' sunken until FrmIcons_Paint runs.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        PictureBox1.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseDown
        PictureBox2.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox3_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseDown
        PictureBox3.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox4_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseDown
        PictureBox4.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox5_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseDown
        PictureBox5.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox6_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox6.MouseDown
        PictureBox6.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox7_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox7.MouseDown
        PictureBox7.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox8_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox8.MouseDown
        PictureBox8.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox9_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox9.MouseDown
        PictureBox9.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox10_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox10.MouseDown
        PictureBox10.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox11_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox11.MouseDown
        PictureBox11.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox12_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox12.MouseDown
        PictureBox12.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox13_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox13.MouseDown
        PictureBox13.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox14_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox14.MouseDown
        PictureBox14.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox15_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox15.MouseDown
        PictureBox15.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox16_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox16.MouseDown
        PictureBox16.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox17_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox17.MouseDown
        PictureBox17.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox18_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox18.MouseDown
        PictureBox18.BorderStyle = BorderStyle.Fixed3D
    End Sub

    ''' <summary>
    ''' This is the reset point for the pressed look: on every paint of the form, all 42 boxes go
    ''' back to no border, including 39 to 42. When the hidden picker is shown again the form
    ''' repaints, so the box pressed on the last pick appears flat again. A new box must be added to
    ''' this list too, or its sunken border is never cleared.
    ''' </summary>
    Private Sub FrmIcons_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None
        PictureBox3.BorderStyle = BorderStyle.None
        PictureBox4.BorderStyle = BorderStyle.None
        PictureBox5.BorderStyle = BorderStyle.None
        PictureBox6.BorderStyle = BorderStyle.None
        PictureBox7.BorderStyle = BorderStyle.None
        PictureBox8.BorderStyle = BorderStyle.None
        PictureBox9.BorderStyle = BorderStyle.None
        PictureBox10.BorderStyle = BorderStyle.None
        PictureBox11.BorderStyle = BorderStyle.None
        PictureBox12.BorderStyle = BorderStyle.None
        PictureBox13.BorderStyle = BorderStyle.None
        PictureBox14.BorderStyle = BorderStyle.None
        PictureBox15.BorderStyle = BorderStyle.None
        PictureBox16.BorderStyle = BorderStyle.None
        PictureBox17.BorderStyle = BorderStyle.None
        PictureBox18.BorderStyle = BorderStyle.None
        PictureBox19.BorderStyle = BorderStyle.None
        PictureBox20.BorderStyle = BorderStyle.None
        PictureBox21.BorderStyle = BorderStyle.None
        PictureBox22.BorderStyle = BorderStyle.None
        PictureBox23.BorderStyle = BorderStyle.None
        PictureBox24.BorderStyle = BorderStyle.None
        PictureBox25.BorderStyle = BorderStyle.None
        PictureBox26.BorderStyle = BorderStyle.None
        PictureBox27.BorderStyle = BorderStyle.None
        PictureBox28.BorderStyle = BorderStyle.None
        PictureBox29.BorderStyle = BorderStyle.None
        PictureBox30.BorderStyle = BorderStyle.None
        PictureBox31.BorderStyle = BorderStyle.None
        PictureBox32.BorderStyle = BorderStyle.None
        PictureBox33.BorderStyle = BorderStyle.None
        PictureBox34.BorderStyle = BorderStyle.None
        PictureBox35.BorderStyle = BorderStyle.None
        PictureBox36.BorderStyle = BorderStyle.None
        PictureBox37.BorderStyle = BorderStyle.None
        PictureBox38.BorderStyle = BorderStyle.None
        PictureBox39.BorderStyle = BorderStyle.None
        PictureBox40.BorderStyle = BorderStyle.None
        PictureBox41.BorderStyle = BorderStyle.None
        PictureBox42.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Dismisses the picker without a choice: IconIndex keeps its earlier value and neither
    ''' HotSpotForm method is called. Close, unlike the Hide in the click handlers, ends this window
    ''' instead of keeping it for reuse.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Me.Close()
    End Sub

    ''' <summary>
    ''' From 19 onward the same pattern continues. The numbers match the boxes filled in Load,
    ''' PictureBox19 through PictureBox38, each storing its own box number.
    ''' </summary>
    Private Sub PictureBox19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox19.Click
        Hide()
        IconIndex = 19
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    Private Sub PictureBox20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox20.Click
        Hide()
        IconIndex = 20
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    Private Sub PictureBox21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox21.Click
        Hide()
        IconIndex = 21
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    Private Sub PictureBox22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox22.Click
        Hide()
        IconIndex = 22
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    Private Sub PictureBox23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox23.Click
        Hide()
        IconIndex = 23
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    Private Sub PictureBox24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox24.Click
        Hide()
        IconIndex = 24
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    ''' <summary>
    ''' This run goes from 30 down to 25. Each handler still assigns its own box number, so 30
    ''' yields IconIndex = 30 whatever its position in the file.
    ''' </summary>
    Private Sub PictureBox30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox30.Click
        Hide()
        IconIndex = 30
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    Private Sub PictureBox29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox29.Click
        Hide()
        IconIndex = 29
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    Private Sub PictureBox28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox28.Click
        Hide()
        IconIndex = 28
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    Private Sub PictureBox27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox27.Click
        Hide()
        IconIndex = 27
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    Private Sub PictureBox26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox26.Click
        Hide()
        IconIndex = 26
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    Private Sub PictureBox25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox25.Click
        Hide()
        IconIndex = 25
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    Private Sub PictureBox36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox36.Click
        Hide()
        IconIndex = 36
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    Private Sub PictureBox35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox35.Click
        Hide()
        IconIndex = 35
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    Private Sub PictureBox34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox34.Click
        Hide()
        IconIndex = 34
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    Private Sub PictureBox33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox33.Click
        Hide()
        IconIndex = 33
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    Private Sub PictureBox32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox32.Click
        Hide()
        IconIndex = 32
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    Private Sub PictureBox31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox31.Click
        Hide()
        IconIndex = 31
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub

    ''' <summary>
    ''' Boxes 39 to 42 receive no image from Load. Clicking one still yields IconIndex 39 to 42 and
    ''' runs the same two HotSpotForm calls, so HotSpotForm can receive indexes above the 38 boxes
    ''' that Load fills.
    ''' </summary>
    Private Sub PictureBox42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox42.Click
        Hide()
        IconIndex = 42
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    Private Sub PictureBox41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox41.Click
        Hide()
        IconIndex = 41
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    Private Sub PictureBox40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox40.Click
        Hide()
        IconIndex = 40
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    Private Sub PictureBox39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox39.Click
        Hide()
        IconIndex = 39
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    Private Sub PictureBox38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox38.Click
        Hide()
        IconIndex = 38
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub
    Private Sub PictureBox37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox37.Click
        Hide()
        IconIndex = 37
        HotSpotForm.IconActive()
        HotSpotForm.IconInactive()
    End Sub

    ''' <summary>
    ''' This second MouseDown block covers boxes 19 to 42 and has the same effect as the block for 1
    ''' to 18. Together the two blocks cover every box that FrmIcons_Paint resets.
    ''' </summary>
    Private Sub PictureBox19_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox19.MouseDown
        PictureBox19.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox20_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox20.MouseDown
        PictureBox20.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox21_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox21.MouseDown
        PictureBox21.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox22_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox22.MouseDown
        PictureBox22.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox23_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox23.MouseDown
        PictureBox23.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox24_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox24.MouseDown
        PictureBox24.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox25_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox25.MouseDown
        PictureBox25.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox26_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox26.MouseDown
        PictureBox26.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox27_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox27.MouseDown
        PictureBox27.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox28_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox28.MouseDown
        PictureBox28.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox29_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox29.MouseDown
        PictureBox29.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox30_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox30.MouseDown
        PictureBox30.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox31_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox31.MouseDown
        PictureBox31.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox32_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox32.MouseDown
        PictureBox32.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox33_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox33.MouseDown
        PictureBox33.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox34_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox34.MouseDown
        PictureBox34.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox35_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox35.MouseDown
        PictureBox35.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox36_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox36.MouseDown
        PictureBox36.BorderStyle = BorderStyle.Fixed3D
    End Sub

    Private Sub PictureBox37_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox37.MouseDown
        PictureBox37.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox38_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox38.MouseDown
        PictureBox38.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox39_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox39.MouseDown
        PictureBox39.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox40_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox40.MouseDown
        PictureBox40.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox41_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox41.MouseDown
        PictureBox41.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PictureBox42_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox42.MouseDown
        PictureBox42.BorderStyle = BorderStyle.Fixed3D
    End Sub
End Class
