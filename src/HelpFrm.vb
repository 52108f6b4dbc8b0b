' Help window that lists help topics and shows the picture resource of the chosen topic.
' SetHelpPageOrImage rebuilds the topic list, then shows and selects the topic with the given ID;
' after that, picking a row in the list shows that row's topic. ItemList and the list view rows
' are filled together, but URL topics go only into ItemList. So an ItemList index matches a row
' only while every URL topic is added after all image topics. WaitForUpdate stops the selection
' handler from acting while the list is rebuilt.
Imports System.ComponentModel

Public Class HelpFrm

    Private Structure HelpItemTyp
        Dim ID As Integer
        Dim Typ As Integer      ' 0 - Image, 1 - Url
        Dim Nm As String
        Dim ImgNm As String
        Dim Url As String
    End Structure
    Private ItemList As New List(Of HelpItemTyp)


    ''' <summary>
    ''' Starts True so that selection events raised while the designer code runs in New are ignored.
    ''' </summary>
    Private WaitForUpdate As Boolean = True

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        IndexListView.Height = Me.ClientSize.Height

        WaitForUpdate = False
    End Sub


    ''' <summary>
    ''' Adds all items to help index
    ''' </summary>
    Private Sub AddAllHelpItems()

        ' Adds pages and sets first page
        WaitForUpdate = True

        ' Clear
        IndexListView.Items.Clear()
        ItemList.Clear()
        ' IDs are what ShowItem and the row Tags match on, so each must be unique across both item
        ' kinds.
        AddImgItem(1, "Introduction", "HelpIntro1")
        AddImgItem(111, "Top Icons", "HelpTopIcons")
        AddImgItem(101, "Play", "HelpPlay")
        AddImgItem(102, "Stretching", "HelpStretch")
        AddImgItem(103, "Pitching", "HelpPitch")
        AddImgItem(104, "Vibrato", "HelpVibrato")
        AddImgItem(105, "Age changing", "HelpAge")

        ' A URL topic gets no list row, so it can be shown only by passing its ID to
        ' SetHelpPageOrImage.
        AddUrlItem(201, "Tutorial 1", "ixbelio/songster")


        WaitForUpdate = False
    End Sub

    Private Sub AddImgItem(ID As Integer, Nm As String, ImgNm As String)
        Dim Typ As Integer = 0
        Dim Url As String = ""

        ' Add to item list
        ItemList.Add(New HelpItemTyp() With {.ID = ID, .Typ = Typ, .Nm = Nm, .ImgNm = ImgNm, .Url = Url})

        ' Add to list box
        Dim Itm As New ListViewItem
        Itm.Text = Nm
        Itm.Tag = ID
        IndexListView.Items.Add(Itm)
    End Sub

    Private Sub AddUrlItem(ID As Integer, Nm As String, Url As String)
        Dim Typ As Integer = 1
        Dim ImgNm = ""

        ' Add to item list
        ItemList.Add(New HelpItemTyp() With {.ID = ID, .Typ = Typ, .Nm = Nm, .ImgNm = ImgNm, .Url = Url})
    End Sub


    ''' <summary>
    ''' Displays particular item
    ''' </summary>
    ''' <param name="ID"></param>
    Private Function ShowItem(ID As Integer) As Integer
        Dim Found As Boolean = False
        Dim ResultIdx As Integer = -1       ' - 1 if not found
        Dim ItemIdx As Integer = -1

        ' The loop never stops early, so with duplicate IDs the last matching image item decides
        ' the picture and the returned index.
        For Each Itm As HelpItemTyp In ItemList
            ItemIdx = ItemIdx + 1
            If Itm.ID = ID Then
                Found = True
                If Itm.Typ = 0 Then
                    ' ResourceManager.GetObject returns Nothing for an unknown resource name,
                    ' which leaves the picture blank.
                    HelpImgPic.Image = My.Resources.ResourceManager.GetObject(Itm.ImgNm)
                    HelpImgPic.Visible = True
                    ResultIdx = ItemIdx
                Else
                    ' Typ=1 so a web page
                End If
            End If
        Next
        ' An unknown ID clears the picture. A URL topic counts as found, so the previous picture
        ' stays.
        If Not Found Then
            HelpImgPic.Image = Nothing
            HelpImgPic.Visible = True
        End If

        Return ResultIdx
    End Function
    ''' <summary>
    ''' Sets Help Page for particular musical item
    ''' </summary>
    ''' <param name="HlpID"></param>
    Public Sub SetHelpPageOrImage(HlpID As Integer)

        ' Adds pages and sets first page
        WaitForUpdate = True

        ' AddAllHelpItems sets WaitForUpdate back to False when it ends, so the row selection
        ' below is not suppressed and the handler shows the same item again.
        AddAllHelpItems()
        Dim n As Integer = ShowItem(HlpID)
        ' For example, HlpID 104 is at index 5, so the sixth row, "Vibrato", is selected; 201
        ' returns -1 and nothing is selected.
        If n >= 0 Then
            IndexListView.Items(n).Selected = True
        End If
        IndexListView.Refresh()

        WaitForUpdate = False
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub HelpFrm_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub HelpFrm_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        IndexListView.Height = Me.ClientSize.Height
    End Sub

    Private Sub IndexListView_SelectedIndexChanged(sender As Object, e As EventArgs) Handles IndexListView.SelectedIndexChanged
        If WaitForUpdate Then Return
        If IndexListView.SelectedItems.Count = 0 Then Return

        ' The Tag holds the boxed Integer ID set in AddImgItem.
        Dim ID As Integer = CInt(IndexListView.SelectedItems(0).Tag)
        ShowItem(ID)
    End Sub

    Private Sub HelpFrm_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        ' Clear list
        IndexListView.Items.Clear()
        ' Both lists are emptied, so the next SetHelpPageOrImage call rebuilds them from scratch.
        ItemList.Clear()
    End Sub
End Class
