' Loads a Pokémon file into the viewer and shows ribbon tooltips. A file can arrive three ways:
' the first command-line argument when the form loads, the Load button's dialog, or the local-file
' menu's dialog. Each path stores into the shared fields and then calls PKM_Read to fill the form.
' RemoveMenu separately deletes a context-menu entry for folders from the registry, removing the
' command key before its parent key.
Imports PokemonDSLib
Imports PokemonDSLib.PokemonLib
Imports System.IO
Imports System.Math
Imports Microsoft.Win32

Partial Public Class PKMViewer
    Inherits Form

    ''' <summary>
    ''' Path of the file chosen last, set by the local-file dialog or by the first command-line
    ''' argument.
    ''' </summary>
    Public strFileName As String
    Public PKM As PokemonLib.Pokemon
    ''' <summary>
    ''' Set to False by each single-file load shown here, together with TotalDirPKMs being reset to
    ''' 0.
    ''' </summary>
    Public dir As Boolean
    Dim TotalDirPKMs As Integer
    Dim strDIRPKMs As String()
    Dim DirPKMIndex As Integer

    ''' <summary>
    ''' Registry path under HKEY_CLASSES_ROOT for a context-menu entry on folders; Command below is
    ''' its child key.
    ''' </summary>
    Private Const MenuName = "Folder\shell\NewMenuOption"
    Private Const Command = "Folder\shell\NewMenuOption\command"

    ''' <summary>
    ''' Deletes the child command key first, because DeleteSubKey throws when the key still has
    ''' subkeys. Each key is opened only to test that it exists and is closed before deletion. Any
    ''' failure, such as missing rights to HKEY_CLASSES_ROOT, is shown in a message box rather than
    ''' raised.
    ''' </summary>
    Private Sub RemoveMenu()
        Try
            Dim rkCmd As RegistryKey = Registry.ClassesRoot.OpenSubKey(Command)
            If Not (rkCmd Is Nothing) Then
                rkCmd.Close()
                Registry.ClassesRoot.DeleteSubKey(Command)
            End If

            Dim rkMenu As RegistryKey = Registry.ClassesRoot.OpenSubKey(MenuName)
            If Not (rkMenu Is Nothing) Then
                rkMenu.Close()
                Registry.ClassesRoot.DeleteSubKey(MenuName)
            End If
        Catch ex As Exception
            MessageBox.Show(Me, ex.ToString)
        End Try
    End Sub

    Private Sub FromLocalFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Using opendlg As New OpenFileDialog
            ' Find File/ Select File
            opendlg.Title = "Please Select File to Read Bytes From."
            opendlg.Filter = "Pokésav Box Pokémon Files|*.pkm|Text Files|*.txt*|All Files|*.*"
            opendlg.ShowDialog()
            ' When the dialog returns no name, strFileName keeps whatever value it held before.
            If (Not opendlg.FileName = "") Then strFileName = opendlg.FileName
        End Using
        If strFileName = "" Then Exit Sub
        Me.Text = "Pokémon Deluxe Suite"
        PKM_Read()
        dir = False
        TotalDirPKMs = 0
        Me.Focus()
    End Sub

    Private Sub FromURLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub PCStorageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub PartyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Sets up the form, then opens the first command-line argument if it is a .pkm file.
    ''' </summary>
    Private Sub PKMViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BlankStuff()


        Me.AllowDrop = True
        dir = False
        ' Makes the size at load the smallest the user can resize the form to.
        Me.MinimumSize = Me.Size
        If Not strMusic = "" Then
            ' The toast stays up for 5000 milliseconds.
            Dim ts As New ToastForm(5000, "Now playing:" & vbCrLf & vbCrLf _
                                         & strMusic)
            ts.Show()
        End If

        ' One slot per argument. A slot stays Nothing when its argument is not a .pkm file or when
        ' FileInfo throws.
        Dim args(My.Application.CommandLineArgs.Count - 1) As String
        Dim arg As Integer = 0
        For Each strFile As String In My.Application.CommandLineArgs
            Try
                Dim fi As New FileInfo(strFile)
                If LCase(fi.Extension) = ".pkm" Then
                    args(arg) = strFile
                End If
            Catch ex As Exception
            End Try
            ' Advanced even when FileInfo throws, so each slot matches its argument's position.
            arg += 1
        Next

        ' With no arguments the array was declared with upper bound -1 and holds nothing, so it is
        ' resized to one Nothing slot to make args(0) readable.
        If My.Application.CommandLineArgs.Count = 0 Then
            ReDim args(0)
            args(0) = Nothing
        End If

        ' In Visual Basic, Nothing compares equal to "", so an empty slot skips loading; only the
        ' first argument is ever opened.
        If args(0) <> "" Then
            strFileName = args(0)
            ' The last four characters, uppercased, decide the flag; for example "C:\a\b.Bin"
            ' gives ".BIN" and True. Substring throws when the name is shorter than four
            ' characters.
            PKM = OpenPKMFile(strFileName, UCase(strFileName.Substring(strFileName.Length - 4, 4)) = ".BIN")
            PKM_Read()
        End If

        Me.Focus()
    End Sub

    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        ' A cancelled dialog leaves the current Pokémon as it is.
        If fileOpen.ShowDialog() = DialogResult.Cancel Then Exit Sub
        If fileOpen.FileName = "" Then Exit Sub
        ' True only when the name ends in ".bin" in any case, e.g. "x.BIN"; passed to OpenPKMFile
        ' as its second argument.
        Dim fileExt = UCase(fileOpen.FileName.Substring(fileOpen.FileName.Length - 4, 4)) = ".BIN"
        PKM = PokemonLib.OpenPKMFile(fileOpen.FileName, fileExt)
        PKM_Read()
    End Sub

    Public Function GetControlByName(ByVal Name As String) As Control
        ' Looks up the backing field, whose name is the control name with a leading underscore, in
        ' any case. Returns Nothing when there is no such field. The conversion throws if the
        ' field holds something other than a Control.
        Dim Field = Me.GetType.GetField( _
                  "_" & Name, _
                  Reflection.BindingFlags.IgnoreCase Or _
                  Reflection.BindingFlags.NonPublic Or _
                  Reflection.BindingFlags.Public Or _
                  Reflection.BindingFlags.Instance)
        If Field Is Nothing Then Return Nothing
        Return Field.GetValue(Me)
    End Function

    Private Sub pbRib_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbRib1.MouseHover, pbRib2.MouseHover, pbRib3.MouseHover, pbRib4.MouseHover, pbRib5.MouseHover, pbRib6.MouseHover, pbRib7.MouseHover, pbRib8.MouseHover, pbRib9.MouseHover, pbRib10.MouseHover, pbRib11.MouseHover, pbRib12.MouseHover, pbRib13.MouseHover, pbRib14.MouseHover, pbRib15.MouseHover, pbRib16.MouseHover, pbRib17.MouseHover, pbRib18.MouseHover, pbRib19.MouseHover, pbRib20.MouseHover, pbRib21.MouseHover, pbRib22.MouseHover, pbRib23.MouseHover, pbRib24.MouseHover, pbRib25.MouseHover, pbRib26.MouseHover, pbRib27.MouseHover, pbRib28.MouseHover, pbRib29.MouseHover, pbRib30.MouseHover, pbRib31.MouseHover, pbRib32.MouseHover, pbRib33.MouseHover, pbRib34.MouseHover, pbRib35.MouseHover, pbRib36.MouseHover, pbRib37.MouseHover, pbRib38.MouseHover, pbRib39.MouseHover, pbRib40.MouseHover, pbRib41.MouseHover, pbRib42.MouseHover, pbRib43.MouseHover, pbRib44.MouseHover, pbRib45.MouseHover, pbRib46.MouseHover, pbRib47.MouseHover, pbRib48.MouseHover, pbRib49.MouseHover, pbRib50.MouseHover, pbRib51.MouseHover, pbRib52.MouseHover, pbRib53.MouseHover, pbRib54.MouseHover, pbRib55.MouseHover, pbRib56.MouseHover, pbRib57.MouseHover, pbRib58.MouseHover, pbRib59.MouseHover, pbRib60.MouseHover, pbRib61.MouseHover, pbRib62.MouseHover, pbRib63.MouseHover, pbRib64.MouseHover, pbRib65.MouseHover, pbRib66.MouseHover, pbRib67.MouseHover, pbRib68.MouseHover, pbRib69.MouseHover, pbRib70.MouseHover, pbRib71.MouseHover, pbRib72.MouseHover, pbRib73.MouseHover, pbRib74.MouseHover, pbRib75.MouseHover, pbRib76.MouseHover, pbRib77.MouseHover, pbRib78.MouseHover, pbRib79.MouseHover, pbRib80.MouseHover
        ' Sender is Object, so Tag and Image are resolved at run time. And evaluates both sides,
        ' so Image is read even when Tag is empty. The tooltip shows only for a box that has both
        ' text and a picture.
        If sender.tag <> "" And sender.image IsNot Nothing Then
            Me.toolTipInfo.Show(sender.tag, sender, 5000)
        End If
    End Sub

    Private Sub pbRib_MouseClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbRib1.MouseClick, pbRib2.MouseClick, pbRib3.MouseClick, pbRib4.MouseClick, pbRib5.MouseClick, pbRib6.MouseClick, pbRib7.MouseClick, pbRib8.MouseClick, pbRib9.MouseClick, pbRib10.MouseClick, pbRib11.MouseClick, pbRib12.MouseClick, pbRib13.MouseClick, pbRib14.MouseClick, pbRib15.MouseClick, pbRib16.MouseClick, pbRib17.MouseClick, pbRib18.MouseClick, pbRib19.MouseClick, pbRib20.MouseClick, pbRib21.MouseClick, pbRib22.MouseClick, pbRib23.MouseClick, pbRib24.MouseClick, pbRib25.MouseClick, pbRib26.MouseClick, pbRib27.MouseClick, pbRib28.MouseClick, pbRib29.MouseClick, pbRib30.MouseClick, pbRib31.MouseClick, pbRib32.MouseClick, pbRib33.MouseClick, pbRib34.MouseClick, pbRib35.MouseClick, pbRib36.MouseClick, pbRib37.MouseClick, pbRib38.MouseClick, pbRib39.MouseClick, pbRib40.MouseClick, pbRib41.MouseClick, pbRib42.MouseClick, pbRib43.MouseClick, pbRib44.MouseClick, pbRib45.MouseClick, pbRib46.MouseClick, pbRib47.MouseClick, pbRib48.MouseClick, pbRib49.MouseClick, pbRib50.MouseClick, pbRib51.MouseClick, pbRib52.MouseClick, pbRib53.MouseClick, pbRib54.MouseClick, pbRib55.MouseClick, pbRib56.MouseClick, pbRib57.MouseClick, pbRib58.MouseClick, pbRib59.MouseClick, pbRib60.MouseClick, pbRib61.MouseClick, pbRib62.MouseClick, pbRib63.MouseClick, pbRib64.MouseClick, pbRib65.MouseClick, pbRib66.MouseClick, pbRib67.MouseClick, pbRib68.MouseClick, pbRib69.MouseClick, pbRib70.MouseClick, pbRib71.MouseClick, pbRib72.MouseClick, pbRib73.MouseClick, pbRib74.MouseClick, pbRib75.MouseClick, pbRib76.MouseClick, pbRib77.MouseClick, pbRib78.MouseClick, pbRib79.MouseClick, pbRib80.MouseClick
        ' Unlike the hover handler, a click shows the tag whether or not the box has an image, for
        ' 5000 milliseconds.
        If sender.tag <> "" Then
            Me.toolTipInfo.Show(sender.tag, sender, 5000)
        End If
    End Sub

End Class
