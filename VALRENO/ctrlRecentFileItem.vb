''' <summary>
''' Shows one RecentFileItem as a row with an icon, a link with the file name, a pin image and a
''' properties menu. It reports user actions to its owner through events and does not change the
''' list itself. Clicking the name opens the file only if it still exists, and otherwise offers to
''' drop it. The menu can copy the file, open its folder or remove the entry. The item passed in is
''' a class instance, so changes to IsPinned and DateModified are seen by whoever holds the list.
''' </summary>
Public Class ctrlRecentFileItem

    Private theFileItem As RecentFileItem

    Public Delegate Sub FileCopiedClickHandler(ByVal NewFileItem As RecentFileItem)
    Public Delegate Sub FileLinkClickHandler(ByVal FileItem As RecentFileItem)
    Public Delegate Sub FileNotExistsHandler(ByVal FileItem As RecentFileItem)
    Public Delegate Sub FilePinnedClickHandler(ByVal FileItem As RecentFileItem)

    Event FilePinnedClicked As FilePinnedClickHandler
    Event FileLinkClicked As FileLinkClickHandler
    ''' <summary>
    ''' Notifica al grupo que el archivo debe quitarse de la lista
    ''' </summary>
    Event RemoveNotExistingFile As FileNotExistsHandler
    Event FileCopiedClicked As FileLinkClickHandler
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Constructor para poder iniciar esta forma y presentar toda la informacion del archivo en este control
    ''' </summary>
    Public Sub New(ByVal FileItem As RecentFileItem, ByVal FileImage As Image)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        theFileItem = FileItem
        ' Shows the pin state the item already has.
        Me.SetPinned()
        ' Without an image, the icon set in the designer stays.
        If Not FileImage Is Nothing Then Me.ModuleFileIcon.Image = FileImage
        Me.FileName.Text = FileItem.FileNameWithExt
        ' The label shows only the name, and the tooltip carries the full path.
        Me.ToolTip1.SetToolTip(Me.FileName, FileItem.FilePath)
    End Sub
    Private Sub SetPinned()
        If theFileItem.IsPinned = True Then
            PushPinImage.Image = My.Resources.PushpinHS_Green
        Else
            PushPinImage.Image = My.Resources.PushpinHS
        End If
        ' Raised on every pin image update, including the one made while the control is being
        ' built.
        RaiseEvent FilePinnedClicked(theFileItem)
    End Sub
    Private Sub FileName_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles FileName.LinkClicked

        If IO.File.Exists(theFileItem.FilePath) Then
            ' Stamps the item with the time it was opened before the owner handles the event.
            theFileItem.DateModified = Date.Now
            RaiseEvent FileLinkClicked(theFileItem)
        Else
            Dim response = MsgBox("This File does not Exists. Do you want to remove it from the list?", MsgBoxStyle.YesNo, "")
            If response = MsgBoxResult.Yes Then
                ' The menu's manual removal below raises the same event, so handlers cannot tell a
                ' missing file from a user removal.
                RaiseEvent RemoveNotExistingFile(theFileItem)
            End If

        End If
    End Sub
    Private Sub PushPinImage_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PushPinImage.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Only a left click toggles the pin, and the new state is written straight into the
            ' item.
            theFileItem.IsPinned = Not theFileItem.IsPinned
            SetPinned()
        End If
    End Sub
    Private Sub PropertiesImage_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PropertiesImage.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' The click point is changed to screen coordinates because ContextMenuStrip.Show takes
            ' screen points. This needs a menu assigned to PropertiesImage.
            PropertiesImage.ContextMenuStrip.Show(PropertiesImage.PointToScreen(e.Location))
        End If
    End Sub
    Private Sub PushPinImage_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PushPinImage.MouseHover, PropertiesImage.MouseHover
        ' One handler serves both images, so hovering over either one sets the hand cursor on
        ' both.
        PushPinImage.Cursor = Cursors.Hand
        PropertiesImage.Cursor = Cursors.Hand
    End Sub
    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        Dim ChosenFile As String
        Dim FileSaver As New SaveFileDialog

        FileSaver.DefaultExt = IO.Path.GetExtension(theFileItem.FilePath)
        FileSaver.InitialDirectory = IO.Path.GetDirectoryName(theFileItem.FilePath)
        ' Limits the dialog to the source's extension: ".xml" gives "(*.xml)|*.xml".
        FileSaver.Filter = "(*" & IO.Path.GetExtension(theFileItem.FilePath) & ")|" & "*" & IO.Path.GetExtension(theFileItem.FilePath)
        FileSaver.FileName = "Copy of " & theFileItem.FileNameWithExt
        ChosenFile = ""
        If (FileSaver.ShowDialog = DialogResult.OK) Then
            ChosenFile = FileSaver.FileName
            If ChosenFile.Trim.Length > 0 Then
                Try
                    ' File.Copy is called without overwrite, so choosing a file that already
                    ' exists throws and ends in the message below.
                    IO.File.Copy(theFileItem.FilePath, ChosenFile)

                    ' The copy becomes a new unpinned entry with the source's module type and only
                    ' today's date, which is handed to the owner to add.
                    Dim aFileItem As New RecentFileItem

                    aFileItem.FilePath = ChosenFile
                    aFileItem.DateModified = Date.Today
                    aFileItem.IsPinned = False
                    aFileItem.ModuleType = theFileItem.ModuleType

                    RaiseEvent FileCopiedClicked(aFileItem)

                Catch ex As System.Exception
                    ' A failed copy is reported to the user.
                    MsgBox("The file could not be copied: " & ex.Message, MsgBoxStyle.Exclamation, "")
                End Try
            End If
        End If
        ' Runs on every path, including a cancelled dialog or a failed copy.
        FileSaver.Dispose()
    End Sub
    Private Sub OpenFolderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenFolderToolStripMenuItem.Click
        theFileItem.OpenExplorer()
    End Sub
    Private Sub RemoveFromListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveFromListToolStripMenuItem.Click
        Dim response = MsgBox("Do you want to remove this item from the recent files list?", MsgBoxStyle.YesNo)
        If response = MsgBoxResult.Yes Then
            RaiseEvent RemoveNotExistingFile(theFileItem)
        End If
    End Sub

End Class
