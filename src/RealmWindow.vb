' Loads a gb2312 server list of "name address" lines into Realms and the list box. It points each
' realmlist.wtf path whose folder exists at a server by writing "set realmlist <address>" into it.
' The constructor fills the list and then writes the first server; picking a list entry writes
' that one instead. Servers added through AddRealmWindow join Realms and the list and are appended
' to the same file, and Clear_RealmList deletes the realmlist.wtf files.
Imports System.IO
Public Class RealmWindow
    Public Property LocationToRealmlistFile() As String
        Get
            Return mLocation
        End Get
        Set(ByVal Value As String)
            mLocation = Value
        End Set
    End Property
    Private mLocation As String = ""

    ''' <summary>
    ''' Joined to file names by plain concatenation, so it needs a trailing backslash, e.g.
    ''' "C:\Game\" &amp; "realmlist.wtf".
    ''' </summary>
    Private realmlistlocation As String = ""
    ''' <summary>
    ''' Candidate realmlist.wtf paths relative to realmlistlocation; each is written or deleted only
    ''' when its folder exists.
    ''' </summary>
    Private realmlistfile() As String = {"realmlist.wtf", "Data\enCN\realmlist.wtf", "Data\realmlist.wtf", "Data\zhCN\realmlist.wtf", "Data\enTW\realmlist.wtf", "Data\zhTW\realmlist.wtf"}
    Public Sub New(ByVal _realmlistlocation As String, ByVal fileName As String)
        InitializeComponent()

        ' Set first because ShowRealmlist and SetRealm both build paths from it.
        realmlistlocation = _realmlistlocation
        serverlistfile = realmlistlocation & fileName

        ShowRealmlist(fileName)

        ' Realms stays Nothing when no line in the file holds a space, and then no realmlist file
        ' is written.
        If Realms IsNot Nothing Then
            For i As Integer = 0 To realmlistfile.Length - 1
                SetRealm(Realms(0), realmlistlocation & realmlistfile(i))
            Next
        End If
    End Sub
    ''' <summary>
    ''' Kept parallel to lstRealmList.Items: entry i of the list is Realms(i).
    ''' </summary>
    Private Realms() As realm
    ' The server file the window was opened on; btnAddRealm_Click appends new servers to it.
    Private serverlistfile As String = ""

    Private Sub ShowRealmlist(ByVal filename As String)
        ' A missing folder and file are created first, so a first run reads an empty list rather
        ' than failing.
        If Not Directory.Exists(realmlistlocation) Then
            Directory.CreateDirectory(realmlistlocation)
        End If
        If Not File.Exists(realmlistlocation & filename) Then
            Dim sw As New StreamWriter(realmlistlocation & filename)
            sw.Close()
        End If
        Dim sr As New StreamReader(realmlistlocation & filename, System.Text.Encoding.GetEncoding("gb2312"))

        Dim counter As Integer = 0
        While Not sr.EndOfStream
            Dim thisline As String = sr.ReadLine
            ' A blank line, or a line with no space and so no address, lists no server.
            If thisline.IndexOf(" ") < 0 Then Continue While
            Array.Resize(Realms, counter + 1)
            Dim r As New realm
            r.Name = thisline.Split(" ".ToCharArray)(0)
            r.RealmAddress = thisline.Split(" ".ToCharArray)(1)
            Realms(counter) = r
            lstRealmList.Items.Add(r.Name)
            counter += 1
        End While
        sr.Close()
    End Sub

    Private Sub SetRealm(ByVal realm As realm, ByVal RealmlistFileLocation As String)
        Dim lastslashposition As Integer = RealmlistFileLocation.LastIndexOf("\")

        ' The folder is the text before the last backslash; when that folder is absent the path is
        ' skipped, so no file is created there.
        Dim folderstring As String = RealmlistFileLocation.Substring(0, lastslashposition)

        If Directory.Exists(folderstring) Then
            Dim s As New StreamWriter(RealmlistFileLocation, False)
            s.WriteLine("set realmlist " & realm.RealmAddress)
            s.Close()
            lblStatus.Text = "选择的服务器：'" & realm.Name & "'"
        End If
    End Sub

    Public Sub lstRealmList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstRealmList.SelectedIndexChanged
        For i As Integer = 0 To realmlistfile.Length - 1
            ' Each existing candidate file is overwritten with the selected server's address.
            SetRealm(Realms(lstRealmList.SelectedIndex), realmlistlocation & realmlistfile(i))
        Next
    End Sub

    Public Sub btnOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Me.Close()
    End Sub

    Public Sub Clear_RealmList()
        For i As Integer = 0 To realmlistfile.Length - 1
            Dim l As String = realmlistlocation & realmlistfile(i)
            Dim lastslashposition As Integer = l.LastIndexOf("\")
            Dim folderstring As String = l.Substring(0, lastslashposition)

            If Directory.Exists(folderstring) Then
                ' Only files under existing folders are deleted; File.Delete does nothing when the
                ' file itself is absent.
                File.Delete(l)
            End If
        Next
    End Sub

    Public Sub btnCancel_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.MouseEnter
        btnCancel.ImageIndex = 1
    End Sub
    Public Sub btnCancel_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.MouseLeave
        btnCancel.ImageIndex = 0
    End Sub
    Public Sub btnCancel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnCancel.MouseDown
        btnCancel.ImageIndex = 2
    End Sub

    Public Sub btnOk_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOk.MouseEnter
        btnOk.ImageIndex = 1
    End Sub
    Public Sub btnOk_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOk.MouseLeave
        btnOk.ImageIndex = 0
    End Sub
    Public Sub btnOk_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnOk.MouseDown
        btnOk.ImageIndex = 2
    End Sub

    Public Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Public Sub btnAddRealm_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnAddRealm.MouseDown
        ' This button has two images: 1 while pressed and 0 after the pointer leaves.
        btnAddRealm.ImageIndex = 1
    End Sub
    Public Sub btnAddRealm_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddRealm.MouseLeave
        btnAddRealm.ImageIndex = 0
    End Sub

    ''' <summary>
    ''' A server added with OK is listed and appended to the server file as name, address and patch
    ''' address, so it is listed again next time. Cancel adds nothing.
    ''' </summary>
    Public Sub btnAddRealm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddRealm.Click
        Dim w As New AddRealmWindow
        If w.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Dim r As realm = w.newrealm
            ' Sized from the list count so Realms stays aligned with the list; Array.Resize also
            ' creates the array when Realms is still Nothing.
            Array.Resize(Realms, lstRealmList.Items.Count + 1)
            Realms(Realms.Length - 1) = r
            lstRealmList.Items.Add(r.Name)
            ' Appends using gb2312, the encoding ShowRealmlist reads with, so the line is read
            ' back in the encoding it was written in.
            Dim sw As New StreamWriter(serverlistfile, True, System.Text.Encoding.GetEncoding("gb2312"))
            sw.WriteLine(r.Name & " " & r.RealmAddress & " " & r.PatchAddress)
            sw.Close()
        End If
    End Sub
End Class
