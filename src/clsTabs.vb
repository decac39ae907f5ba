<Serializable()> _
Public Class clsTabs

    Private Structure sTabInfo
        Public TabPage As TabPage
        Public Visible As Boolean
    End Structure

    ''' <summary>
    ''' The pages, the control and the count are not serialized, as tab pages cannot be; set
    ''' TabControl and Initialize each tab again after deserializing.
    ''' </summary>
    <NonSerialized()> Private TabPages() As sTabInfo
    <NonSerialized()> Private mTabControl As TabControl
    <NonSerialized()> Private NrOfTabs As Integer

    ''' <summary>
    ''' Returns False on success and True on any error, such as an unset control or an unknown tab
    ''' name.
    ''' </summary>
    Public Function Initialize(ByVal TabName As String, ByVal TabVisible As Boolean) As Boolean

        ReDim Preserve TabPages(0 To NrOfTabs)

        On Error GoTo errhand:
        TabPages(NrOfTabs).TabPage = mTabControl.TabPages(TabName)
        TabPages(NrOfTabs).Visible = TabVisible

        mTabControl.TabPages(TabName).Show()
        ' Hiding first lets ShowTab reinsert the page at its registered position.
        HideTab(TabName)
        If TabVisible Then ShowTab(TabName)

        If Not TabVisible Then HideTab(TabName)

        Initialize = False
        ' Counted only on success; after a failure the next call reuses this slot.
        NrOfTabs = NrOfTabs + 1
        Exit Function

errhand:
        Initialize = True
        Exit Function
    End Function

    Public Sub ShowTab(ByVal TabName As String)

        Dim i As Integer
        Dim j As Integer
        Dim tp As TabPage

        On Error GoTo errhand:

        For i = 0 To TabPages.GetUpperBound(0)
            ' j counts earlier visible pages: with A shown, B hidden and C shown registered in
            ' that order, B goes in at index 1.
            If TabPages(i).Visible Then j = j + 1
            If TabPages(i).TabPage.Name = TabName Then

                TabPages(i).Visible = True
                tp = TabPages(i).TabPage
                If mTabControl.TabPages.Contains(tp) Then Exit Sub
                mTabControl.TabPages.Insert(j, tp)
                ShowSelectedPage()
                Exit Sub
            End If
        Next i

        Exit Sub
errhand:
        MsgBox(Err.Description)
    End Sub

    Public Sub HideTab(ByVal TabName As String)
        Dim i As Integer

        On Error GoTo errhand:
        For i = 0 To TabPages.GetUpperBound(0)
            If TabPages(i).TabPage.Name = TabName Then
                TabPages(i).Visible = False
                If mTabControl.TabPages.ContainsKey(TabName) Then
                    TabPages(i).TabPage = mTabControl.TabPages(TabName)
                    mTabControl.TabPages.RemoveByKey(TabName)
                    ShowSelectedPage()
                End If

                Exit Sub
            End If
        Next i

        Exit Sub
errhand:
        MsgBox(Err.Description)
    End Sub

    Public Sub SelectTab(ByVal TabName As String)
        ' Errors, such as selecting a hidden tab, are ignored.
        On Error Resume Next
        mTabControl.SelectTab(TabName)
        ShowSelectedPage()
    End Sub

    ''' <summary>
    ''' Shows the selected tab's page and hides the others. Mono's TabControl leaves the old page
    ''' drawn when a page is inserted or removed and the selected index keeps its number.
    ''' </summary>
    Private Sub ShowSelectedPage()
        For Each tp As TabPage In mTabControl.TabPages
            If tp Is mTabControl.SelectedTab Then tp.Show() Else tp.Hide()
        Next
    End Sub

    Public WriteOnly Property TabControl() As TabControl
        Set(ByVal value As TabControl)
            mTabControl = value
        End Set
    End Property

End Class
