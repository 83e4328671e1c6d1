' Swaps the indicator images between a lit and an unlit look for the style chosen by IconIndex.
' IconActive and IconInactive each write a picture into HotSpotPictureBox2 and the tray
' NotifyIcon, then copy that same Bitmap into ExtraInd and the floating FrmInd window, and mirror
' the tray icon into the form's own icon when BlinkMyIcon is True. Calling the two in turn flips
' the indicator between its lit and unlit images. Both methods snapshot the objects they are about
' to overwrite before assigning anything, and pass that snapshot last to DisposeReplaced, which
' frees only what no indicator still shows.
Imports Microsoft.Win32

Partial Public Class HotSpotForm
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Shows the lit image of style IconIndex. For styles 1 to 8 and the Case Else fallback it puts
    ''' the unlit image in HotSpotPictureBox and the lit one in HotSpotPictureBox2,
    ''' HotSpotPictureBox3 and the tray. Style 9 picks its lit image by the letter in Seldrive.
    ''' Styles 10 to 38 set only the two lit picture boxes and the tray. A shared tail then copies
    ''' HotSpotPictureBox2 outward, updates the volume label and disposes what was replaced.
    ''' </summary>
    Public Sub IconActive()
        ' Captured before any assignment, because each ToBitmap below creates a new Bitmap and the
        ' old objects would otherwise be dropped without being disposed. ExtraInd's image is
        ' normally the same object as HotSpotPictureBox2's from the previous call, so this array
        ' can hold one object twice.
        Dim Replaced() As IDisposable = {HotSpotPictureBox.Image, HotSpotPictureBox2.Image, HotSpotPictureBox3.Image, ExtraInd.Image, NotifyIcon1.Icon}
        ' For IconIndex 1 to 6 the lit resource is the hd number one higher than the index. For
        ' example, IconIndex 3 gives hd4 in HotSpotPictureBox2, HotSpotPictureBox3 and the tray,
        ' while HotSpotPictureBox always gets hd1.
        Select Case IconIndex
            Case 1
                HotSpotPictureBox.Image = My.Resources.hd1.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.hd2.ToBitmap
                HotSpotPictureBox3.Image = My.Resources.hd2.ToBitmap
                ' The tray holds the resource Icon itself, while the picture boxes get separate
                ' Bitmap objects made by ToBitmap, so one style change replaces several distinct
                ' objects.
                NotifyIcon1.Icon = My.Resources.hd2
            Case 2
                HotSpotPictureBox.Image = My.Resources.hd1.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.hd3.ToBitmap
                HotSpotPictureBox3.Image = My.Resources.hd3.ToBitmap
                NotifyIcon1.Icon = My.Resources.hd3
            Case 3
                HotSpotPictureBox.Image = My.Resources.hd1.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.hd4.ToBitmap
                HotSpotPictureBox3.Image = My.Resources.hd4.ToBitmap
                NotifyIcon1.Icon = My.Resources.hd4
            Case 4
                HotSpotPictureBox.Image = My.Resources.hd1.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.hd5.ToBitmap
                ExtraInd.Image = My.Resources.hd5.ToBitmap
                HotSpotPictureBox3.Image = My.Resources.hd5.ToBitmap
                NotifyIcon1.Icon = My.Resources.hd5
            Case 5
                HotSpotPictureBox.Image = My.Resources.hd1.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.hd6.ToBitmap
                HotSpotPictureBox3.Image = My.Resources.hd6.ToBitmap
                NotifyIcon1.Icon = My.Resources.hd6
            Case 6
                HotSpotPictureBox.Image = My.Resources.hd1.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.hd7.ToBitmap
                HotSpotPictureBox3.Image = My.Resources.hd7.ToBitmap
                NotifyIcon1.Icon = My.Resources.hd7
            Case 7
                ' Styles 7 and 8 use an off/on pair instead of hd1: the plain pair for 7 and the
                ' red pair for 8. IconInactive shows the matching off image for each.
                HotSpotPictureBox.Image = My.Resources.hdoff.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.hdon.ToBitmap
                HotSpotPictureBox3.Image = My.Resources.hdon.ToBitmap
                NotifyIcon1.Icon = My.Resources.hdon
            Case 8
                HotSpotPictureBox.Image = My.Resources.hdoffred.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.hdonred.ToBitmap
                HotSpotPictureBox3.Image = My.Resources.hdonred.ToBitmap
                NotifyIcon1.Icon = My.Resources.hdonred
            Case 9
                ' Seldrive is matched as a whole root string such as "D:\". Each of the 26 letters
                ' A to Z has its own lit resource, so "D:\" shows dhdon. Any other value reaches
                ' the Else branch and shows the generic hdon.
                If Seldrive = "A:\" Then
                    HotSpotPictureBox3.Image = My.Resources.ahdon.ToBitmap
                    HotSpotPictureBox2.Image = My.Resources.ahdon.ToBitmap
                    NotifyIcon1.Icon = My.Resources.ahdon
                ElseIf Seldrive = "B:\" Then
                    HotSpotPictureBox3.Image = My.Resources.bhdon.ToBitmap
                    HotSpotPictureBox2.Image = My.Resources.bhdon.ToBitmap
                    NotifyIcon1.Icon = My.Resources.bhdon
                ElseIf Seldrive = "C:\" Then
                    HotSpotPictureBox3.Image = My.Resources.chdon.ToBitmap
                    HotSpotPictureBox2.Image = My.Resources.chdon.ToBitmap
                    NotifyIcon1.Icon = My.Resources.chdon
                ElseIf Seldrive = "D:\" Then
                    HotSpotPictureBox3.Image = My.Resources.dhdon.ToBitmap
                    HotSpotPictureBox2.Image = My.Resources.dhdon.ToBitmap
                    NotifyIcon1.Icon = My.Resources.dhdon
                ElseIf Seldrive = "E:\" Then
                    HotSpotPictureBox3.Image = My.Resources.ehdon.ToBitmap
                    HotSpotPictureBox2.Image = My.Resources.ehdon.ToBitmap
                    NotifyIcon1.Icon = My.Resources.ehdon
                ElseIf Seldrive = "F:\" Then
                    HotSpotPictureBox3.Image = My.Resources.fhdon.ToBitmap
                    HotSpotPictureBox2.Image = My.Resources.fhdon.ToBitmap
                    NotifyIcon1.Icon = My.Resources.fhdon
                ElseIf Seldrive = "G:\" Then
                    HotSpotPictureBox3.Image = My.Resources.ghdon.ToBitmap
                    HotSpotPictureBox2.Image = My.Resources.ghdon.ToBitmap
                    NotifyIcon1.Icon = My.Resources.ghdon
                ElseIf Seldrive = "H:\" Then
                    HotSpotPictureBox3.Image = My.Resources.hhdon.ToBitmap
                    HotSpotPictureBox2.Image = My.Resources.hhdon.ToBitmap
                    NotifyIcon1.Icon = My.Resources.hhdon
                ElseIf Seldrive = "I:\" Then
                    HotSpotPictureBox3.Image = My.Resources.ihdon.ToBitmap
                    HotSpotPictureBox2.Image = My.Resources.ihdon.ToBitmap
                    NotifyIcon1.Icon = My.Resources.ihdon
                ElseIf Seldrive = "J:\" Then
                    HotSpotPictureBox3.Image = My.Resources.jhdon.ToBitmap
                    HotSpotPictureBox2.Image = My.Resources.jhdon.ToBitmap
                    NotifyIcon1.Icon = My.Resources.jhdon
                ElseIf Seldrive = "K:\" Then
                    HotSpotPictureBox3.Image = My.Resources.khdon.ToBitmap
                    HotSpotPictureBox2.Image = My.Resources.khdon.ToBitmap
                    NotifyIcon1.Icon = My.Resources.khdon
                ElseIf Seldrive = "L:\" Then
                    HotSpotPictureBox3.Image = My.Resources.lhdon.ToBitmap
                    HotSpotPictureBox2.Image = My.Resources.lhdon.ToBitmap
                    NotifyIcon1.Icon = My.Resources.lhdon
                ElseIf Seldrive = "M:\" Then
                    HotSpotPictureBox3.Image = My.Resources.mhdon.ToBitmap
                    HotSpotPictureBox2.Image = My.Resources.mhdon.ToBitmap
                    NotifyIcon1.Icon = My.Resources.mhdon
                ElseIf Seldrive = "N:\" Then
                    HotSpotPictureBox3.Image = My.Resources.nhdon.ToBitmap
                    HotSpotPictureBox2.Image = My.Resources.nhdon.ToBitmap
                    NotifyIcon1.Icon = My.Resources.nhdon
                ElseIf Seldrive = "O:\" Then
                    HotSpotPictureBox3.Image = My.Resources.ohdon.ToBitmap
                    HotSpotPictureBox2.Image = My.Resources.ohdon.ToBitmap
                    NotifyIcon1.Icon = My.Resources.ohdon
                ElseIf Seldrive = "P:\" Then
                    HotSpotPictureBox3.Image = My.Resources.phdon.ToBitmap
                    HotSpotPictureBox2.Image = My.Resources.phdon.ToBitmap
                    NotifyIcon1.Icon = My.Resources.phdon
                ElseIf Seldrive = "Q:\" Then
                    HotSpotPictureBox3.Image = My.Resources.qhdon.ToBitmap
                    HotSpotPictureBox2.Image = My.Resources.qhdon.ToBitmap
                    NotifyIcon1.Icon = My.Resources.qhdon
                ElseIf Seldrive = "R:\" Then
                    HotSpotPictureBox3.Image = My.Resources.rhdon.ToBitmap
                    HotSpotPictureBox2.Image = My.Resources.rhdon.ToBitmap
                    NotifyIcon1.Icon = My.Resources.rhdon
                ElseIf Seldrive = "S:\" Then
                    HotSpotPictureBox3.Image = My.Resources.shdon.ToBitmap
                    HotSpotPictureBox2.Image = My.Resources.shdon.ToBitmap
                    NotifyIcon1.Icon = My.Resources.shdon
                ElseIf Seldrive = "T:\" Then
                    HotSpotPictureBox3.Image = My.Resources.thdon.ToBitmap
                    HotSpotPictureBox2.Image = My.Resources.thdon.ToBitmap
                    NotifyIcon1.Icon = My.Resources.thdon
                ElseIf Seldrive = "U:\" Then
                    HotSpotPictureBox3.Image = My.Resources.uhdon.ToBitmap
                    HotSpotPictureBox2.Image = My.Resources.uhdon.ToBitmap
                    NotifyIcon1.Icon = My.Resources.uhdon
                ElseIf Seldrive = "V:\" Then
                    HotSpotPictureBox3.Image = My.Resources.vhdon.ToBitmap
                    HotSpotPictureBox2.Image = My.Resources.vhdon.ToBitmap
                    NotifyIcon1.Icon = My.Resources.vhdon
                ElseIf Seldrive = "W:\" Then
                    HotSpotPictureBox3.Image = My.Resources.whdon.ToBitmap
                    HotSpotPictureBox2.Image = My.Resources.whdon.ToBitmap
                    NotifyIcon1.Icon = My.Resources.whdon
                ElseIf Seldrive = "X:\" Then
                    HotSpotPictureBox3.Image = My.Resources.xhdon.ToBitmap
                    HotSpotPictureBox2.Image = My.Resources.xhdon.ToBitmap
                    NotifyIcon1.Icon = My.Resources.xhdon
                ElseIf Seldrive = "Y:\" Then
                    HotSpotPictureBox3.Image = My.Resources.yhdon.ToBitmap
                    HotSpotPictureBox2.Image = My.Resources.yhdon.ToBitmap
                    NotifyIcon1.Icon = My.Resources.yhdon
                ElseIf Seldrive = "Z:\" Then
                    HotSpotPictureBox3.Image = My.Resources.zhdon.ToBitmap
                    HotSpotPictureBox2.Image = My.Resources.zhdon.ToBitmap
                    NotifyIcon1.Icon = My.Resources.zhdon
                Else
                    HotSpotPictureBox3.Image = My.Resources.hdon.ToBitmap
                    HotSpotPictureBox2.Image = My.Resources.hdon.ToBitmap
                    NotifyIcon1.Icon = My.Resources.hdon
                End If

                ' Set after the drive branch, so every Seldrive value, matched or not, gets the
                ' same unlit hdoff image in HotSpotPictureBox.
                HotSpotPictureBox.Image = My.Resources.hdoff.ToBitmap
            Case 10
                ' From style 10 on, HotSpotPictureBox is not assigned and keeps whatever image it
                ' already held. DisposeReplaced finds that object still shown and leaves it alone.
                HotSpotPictureBox3.Image = My.Resources.hd1a.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.hd1a.ToBitmap
                NotifyIcon1.Icon = My.Resources.hd1a
            Case 11
                HotSpotPictureBox3.Image = My.Resources.bluegreenon.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.bluegreenon.ToBitmap
                NotifyIcon1.Icon = My.Resources.bluegreenon
            Case 12
                HotSpotPictureBox3.Image = My.Resources.rozon.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.rozon.ToBitmap
                NotifyIcon1.Icon = My.Resources.rozon
            Case 13
                HotSpotPictureBox3.Image = My.Resources.greenon.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.greenon.ToBitmap
                NotifyIcon1.Icon = My.Resources.greenon
            Case 14
                HotSpotPictureBox3.Image = My.Resources.rgreenon.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.rgreenon.ToBitmap
                NotifyIcon1.Icon = My.Resources.rgreenon
            Case 15
                HotSpotPictureBox3.Image = My.Resources.onon.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.onon.ToBitmap
                NotifyIcon1.Icon = My.Resources.onon
            Case 16
                HotSpotPictureBox3.Image = My.Resources.lightredon.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.lightredon.ToBitmap
                NotifyIcon1.Icon = My.Resources.lightredon
            Case 17
                HotSpotPictureBox3.Image = My.Resources.activityon.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.activityon.ToBitmap
                NotifyIcon1.Icon = My.Resources.activityon
            Case 18
                HotSpotPictureBox3.Image = My.Resources.twinon.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.twinon.ToBitmap
                NotifyIcon1.Icon = My.Resources.twinon
            Case 19
                HotSpotPictureBox3.Image = My.Resources.c.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.c.ToBitmap
                NotifyIcon1.Icon = My.Resources.c
            Case 20
                HotSpotPictureBox3.Image = My.Resources.Shield_Red.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.Shield_Red.ToBitmap
                NotifyIcon1.Icon = My.Resources.Shield_Red
            Case 21
                HotSpotPictureBox3.Image = My.Resources.pushpincolor.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.pushpincolor.ToBitmap
                NotifyIcon1.Icon = My.Resources.pushpincolor
            Case 22
                HotSpotPictureBox3.Image = My.Resources.Yellow_HDD.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.Yellow_HDD.ToBitmap
                NotifyIcon1.Icon = My.Resources.Yellow_HDD
            Case 23
                HotSpotPictureBox3.Image = My.Resources.samsung_logo.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.samsung_logo.ToBitmap
                NotifyIcon1.Icon = My.Resources.samsung_logo
            Case 24
                HotSpotPictureBox3.Image = My.Resources.seagate_logo.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.seagate_logo.ToBitmap
                NotifyIcon1.Icon = My.Resources.seagate_logo
            Case 25
                HotSpotPictureBox3.Image = My.Resources.wd_logo_c.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.wd_logo_c.ToBitmap
                NotifyIcon1.Icon = My.Resources.wd_logo_c
            Case 26
                HotSpotPictureBox3.Image = My.Resources.hitachi_logo_red.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.hitachi_logo_red.ToBitmap
                NotifyIcon1.Icon = My.Resources.hitachi_logo_red
            Case 27
                HotSpotPictureBox3.Image = My.Resources.Quantum_logo.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.Quantum_logo.ToBitmap
                NotifyIcon1.Icon = My.Resources.Quantum_logo
            Case 28
                HotSpotPictureBox3.Image = My.Resources.plextor_logo.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.plextor_logo.ToBitmap
                NotifyIcon1.Icon = My.Resources.plextor_logo
            Case 29
                HotSpotPictureBox3.Image = My.Resources.ocz_logo.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.ocz_logo.ToBitmap
                NotifyIcon1.Icon = My.Resources.ocz_logo
            Case 30
                HotSpotPictureBox3.Image = My.Resources.toshiba_logo_red.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.toshiba_logo_red.ToBitmap
                NotifyIcon1.Icon = My.Resources.toshiba_logo_red

            Case 31
                HotSpotPictureBox3.Image = My.Resources.Maxtor.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.Maxtor.ToBitmap
                NotifyIcon1.Icon = My.Resources.Maxtor

            Case 32
                HotSpotPictureBox3.Image = My.Resources.verbatim_logo.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.verbatim_logo.ToBitmap
                NotifyIcon1.Icon = My.Resources.verbatim_logo
            Case 33
                HotSpotPictureBox3.Image = My.Resources.lacie_logo.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.lacie_logo.ToBitmap
                NotifyIcon1.Icon = My.Resources.lacie_logo
            Case 34
                HotSpotPictureBox3.Image = My.Resources.LgLogo.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.LgLogo.ToBitmap
                NotifyIcon1.Icon = My.Resources.LgLogo
            Case 35
                HotSpotPictureBox3.Image = My.Resources.Kingston_logo_color.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.Kingston_logo_color.ToBitmap
                NotifyIcon1.Icon = My.Resources.Kingston_logo_color
            Case 36
                HotSpotPictureBox3.Image = My.Resources.intel_logo_color.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.intel_logo_color.ToBitmap
                NotifyIcon1.Icon = My.Resources.intel_logo_color
            Case 37
                HotSpotPictureBox3.Image = My.Resources.hp_logo_1_color.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.hp_logo_1_color.ToBitmap
                NotifyIcon1.Icon = My.Resources.hp_logo_1_color

            Case 38
                HotSpotPictureBox3.Image = My.Resources.CorsairLogo_Stacked_RGB.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.CorsairLogo_Stacked_RGB.ToBitmap
                NotifyIcon1.Icon = My.Resources.CorsairLogo_Stacked_RGB

            ' IconIndex 0, negative values and anything above 38 land here and look exactly like
            ' style 1.
            Case Else
                HotSpotPictureBox.Image = My.Resources.hd1.ToBitmap
                HotSpotPictureBox2.Image = My.Resources.hd2.ToBitmap
                HotSpotPictureBox3.Image = My.Resources.hd2.ToBitmap
                NotifyIcon1.Icon = My.Resources.hd2

        End Select
        ' ExtraInd and the FrmInd picture box receive the very same Bitmap object as
        ' HotSpotPictureBox2, not a copy. Disposing the old HotSpotPictureBox2 image on a later
        ' call therefore also covers what these two showed.
        ExtraInd.Image = HotSpotPictureBox2.Image
        FrmInd.PictureBox1.Image = HotSpotPictureBox2.Image
        ' Dir with FileAttribute.Volume returns the volume label of the drive named by Seldrive,
        ' which becomes the FrmInd caption. It is refreshed on each IconActive call but not in
        ' IconInactive.
        FrmInd.Label1.Text = Dir(Seldrive, FileAttribute.Volume)
        ' When BlinkMyIcon is False the form icon is left alone and may still be an older tray
        ' icon. Me.Icon is listed among the shown objects in DisposeReplaced so that such an icon
        ' is not disposed while the form still uses it.
        If BlinkMyIcon = True Then
            Me.Icon = NotifyIcon1.Icon
        Else

        End If
        ' Runs last, after every slot holds its new object, so the check for objects still in use
        ' sees the final state.
        DisposeReplaced(Replaced)
    End Sub

    ''' <summary>
    ''' The counterpart of IconActive: HotSpotPictureBox2 and the tray icon get the style's
    ''' inactive image, the one IconActive shows in HotSpotPictureBox (styles 10 to 38 rest on
    ''' hdoff). ExtraInd and the floating indicator window then copy HotSpotPictureBox2.
    ''' </summary>
    Public Sub IconInactive()
        ' Only HotSpotPictureBox2 and the tray icon are replaced here. ExtraInd and FrmInd held
        ' the same Bitmap as HotSpotPictureBox2, so listing it covers them. HotSpotPictureBox and
        ' HotSpotPictureBox3 keep the images set by IconActive.
        Dim Replaced() As IDisposable = {HotSpotPictureBox2.Image, NotifyIcon1.Icon}
        Dim Inactive As Icon
        Select Case IconIndex
            ' Style 9 maps to hdoff whatever Seldrive holds, so the drive letter appears only in
            ' the lit state. Style 8 is the single case with a red unlit image.
            Case 7, 9 To 38
                Inactive = My.Resources.hdoff
            Case 8
                Inactive = My.Resources.hdoffred
            Case Else
                Inactive = My.Resources.hd1
        End Select
        ' The picture box gets a new Bitmap drawn from Inactive, while the tray holds the Icon
        ' object itself. Both end up in the next call's snapshot as two separate objects.
        HotSpotPictureBox2.Image = Inactive.ToBitmap
        NotifyIcon1.Icon = Inactive
        ExtraInd.Image = HotSpotPictureBox2.Image
        FrmInd.PictureBox1.Image = HotSpotPictureBox2.Image
        ' Keeps the form icon in step with the tray only under BlinkMyIcon. Otherwise the form may
        ' keep showing an earlier icon, which DisposeReplaced then protects.
        If BlinkMyIcon = True Then
            Me.Icon = NotifyIcon1.Icon
        End If
        DisposeReplaced(Replaced)
    End Sub

    ''' <summary>
    ''' Disposes each of the given images and icons that no indicator shows any more, so that a
    ''' blink does not leave them to the finalizer.
    ''' </summary>
    Private Sub DisposeReplaced(ByVal Replaced() As IDisposable)
        ' Lists every place that can still hold an old object. FrmInd's picture box and the form
        ' icon are never in a snapshot themselves, but they may share an object that is.
        Dim Shown() As Object = {HotSpotPictureBox.Image, HotSpotPictureBox2.Image, HotSpotPictureBox3.Image, ExtraInd.Image, FrmInd.PictureBox1.Image, NotifyIcon1.Icon, Me.Icon}
        For Each Old In Replaced
            ' An old object is disposed only when it is not Nothing and no slot in Shown holds it.
            ' In style 12, for example, the unassigned HotSpotPictureBox image is still in Shown
            ' and survives. The old HotSpotPictureBox2 Bitmap, which ExtraInd and FrmInd shared
            ' until they were repointed, is now held by none of them and is disposed.
            If Old IsNot Nothing AndAlso Array.IndexOf(Shown, Old) < 0 Then Old.Dispose()
        Next
    End Sub
End Class
