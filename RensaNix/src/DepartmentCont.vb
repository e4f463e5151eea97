' A user control that shows one department as a card, with a picture, several text labels and a
' list of users, all filled by the host through the properties and through ClearList and AddList.
' The host stores the department's id in Tag. Clicking the edit or delete picture raises the
' matching event with that Tag converted to Integer. Double-clicking a list entry raises
' EditDepartmentUser with that entry's ItemData. The private picture routine reads the shared
' dtsKullanicilar table and strPictureFolder, and falls back to imgDepartmanNopic.
Imports mdl_Globals
Imports mdl_InitDataSets
Public Class DepartmentCont
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Public Property DepartmentPicture() As Image
        Get
            Return pic_DepartmanResmi.Image
        End Get
        Set(ByVal Value As Image)
            pic_DepartmanResmi.Image = Value
        End Set
    End Property

    Public Property Headline() As String
        Get
            Return lbl_Head.Text
        End Get
        Set(ByVal Value As String)
            lbl_Head.Text = Value
        End Set
    End Property

    Public Property ValDepartment() As String
        Get
            Return lbl_Val_Departman.Text
        End Get
        Set(ByVal Value As String)
            lbl_Val_Departman.Text = Value
        End Set
    End Property
    Public Property Departman() As String
        Get
            Return lbl_Departman.Text
        End Get
        Set(ByVal Value As String)
            lbl_Departman.Text = Value
        End Set
    End Property
    Public Property Kullanicilar() As String
        Get
            Return lbl_Kullanicilar.Text
        End Get
        Set(ByVal Value As String)
            lbl_Kullanicilar.Text = Value
        End Set
    End Property
    Public Event EditDepartment(ByVal id As Integer)
    Public Event DeleteDepartment(ByVal id As Integer)
    Public Event EditDepartmentUser(ByVal id As Integer)

    Private Sub pic_Duzenle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Duzenle.Click
        ' If Tag was never set, the conversion yields 0. A non-numeric Tag throws here.
        RaiseEvent EditDepartment(CType(Me.Tag, Integer))
    End Sub

    Private Sub pic_Sil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_Sil.Click
        RaiseEvent DeleteDepartment(CType(Me.Tag, Integer))
    End Sub

    Private Sub lsb_Kullanicilar_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lsb_Kullanicilar.SelectedIndexChanged
    End Sub

    Private Sub lsb_Kullanicilar_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lsb_Kullanicilar.DoubleClick
        ' SelectedIndex is -1 when nothing is selected, so a double-click on empty space raises no
        ' event.
        If CType(sender, ListBox).SelectedIndex >= 0 Then
            ' Items added through AddList are clsItemData objects. Their ItemData must convert to
            ' Integer or this line throws.
            RaiseEvent EditDepartmentUser(CType(CType(CType(sender, ListBox).Items(CType(sender, ListBox).SelectedIndex), clsItemData).ItemData, Integer))
        End If
    End Sub

    Public Sub ClearList()
        lsb_Kullanicilar.Items.Clear()
    End Sub

    ''' <summary>
    ''' Entries keep the order of the calls, and duplicates are not filtered.
    ''' </summary>
    Public Sub AddList(ByVal strItem As String, ByVal strValue As String)
        lsb_Kullanicilar.Items.Add(New clsItemData(strItem, strValue))
    End Sub
    Private Sub KullaniciResmiDegistir(ByVal intKullaniciID As Integer)
        Dim dvKullanicilar As DataView = New DataView(dtsKullanicilar.Tables(0))
        ' Sorting on id is what lets Find search by that column. Find returns -1 for an id not in
        ' the table.
        dvKullanicilar.Sort = "id"
        Dim intIndex As Integer = dvKullanicilar.Find(intKullaniciID)
        If intIndex <> -1 Then
            If dvKullanicilar(intIndex)("usr_picture") <> "" Then
                ' This is plain concatenation, so strPictureFolder has to carry its own trailing
                ' separator.
                Dim strPicturePath As String = strPictureFolder & dvKullanicilar(intIndex)("usr_picture")
                If System.IO.File.Exists(strPicturePath) Then
                    pic_DepartmanResmi.Image = Image.FromFile(strPicturePath)
                Else
                    pic_DepartmanResmi.Image = imgDepartmanNopic
                End If
            Else
                pic_DepartmanResmi.Image = imgDepartmanNopic
            End If
        Else
            pic_DepartmanResmi.Image = imgDepartmanNopic
        End If
    End Sub
    Private Function GetResource(ByVal strFileName As String) As System.IO.Stream
        Dim names() As String
        Dim name As String
        Dim asm As System.Reflection.Assembly = Me.GetType().Assembly


        ' Resource names carry the assembly name as a prefix, with spaces replaced here. For
        ' example, "My App" and "logo.png" give "My_App.logo.png".
        strFileName = asm.GetName().Name.Replace(" ", "_") & "." & strFileName


        names = asm.GetManifestResourceNames()
        ' The match is exact and case-sensitive, and Nothing is returned when no name matches.
        For Each name In names
            If name = strFileName Then
                Return asm.GetManifestResourceStream(name)
            End If
        Next

        Return Nothing
    End Function

    Private Sub DepartmentCont_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub


End Class
