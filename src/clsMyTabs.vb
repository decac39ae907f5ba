''' <summary>
''' Two classes wrap clsTabs. Each turns a member of its TabNames enum into a string key and
''' forwards show, hide and select requests to its own clsTabs instance. On the first such call, or
''' when TabControl is set, each binds its instance to a fixed tab control on frmMain and registers
''' every enum name with a Boolean argument. clsMyCalibrationTabs covers Cal0 to Cal4 on
''' TabControl2, and clsMyTabs covers the main tabs on TabControl1.
''' </summary>
Public Class clsMyCalibrationTabs
    Public Enum TabNames
        Cal0
        Cal1
        Cal2
        Cal3
        Cal4
    End Enum
    Public Tabs As New clsTabs
    Dim bIsTabClassInitialized As Boolean = False
    Dim mTabControl As TabControl

    Public Sub show(ByVal TabName As TabNames)
        If Not bIsTabClassInitialized Then InitializeTabsClass()
        ' Enum ToString yields the member name, so Cal2 reaches clsTabs as the key "Cal2".
        Tabs.ShowTab(TabName.ToString)
    End Sub

    Public Sub hide(ByVal TabName As TabNames)
        If Not bIsTabClassInitialized Then InitializeTabsClass()
        Tabs.HideTab(TabName.ToString)
    End Sub

    Public Sub SelectTab(ByVal TabName As TabNames)
        If Not bIsTabClassInitialized Then InitializeTabsClass()
        Tabs.SelectTab(TabName.ToString)
    End Sub

    Private Sub InitializeTabsClass()
        Tabs.TabControl = frmMain.TabControl2
        ' The flag is set before the names are registered, so later calls on this instance skip
        ' initialization.
        bIsTabClassInitialized = True
        Tabs.Initialize(TabNames.Cal0.ToString, False)
        Tabs.Initialize(TabNames.Cal1.ToString, False)
        Tabs.Initialize(TabNames.Cal2.ToString, False)
        Tabs.Initialize(TabNames.Cal3.ToString, False)
        Tabs.Initialize(TabNames.Cal4.ToString, False)
    End Sub
    ''' <summary>
    ''' Value is ignored; setting this only forces the lazy initialization, which always binds to
    ''' frmMain.TabControl2.
    ''' </summary>
    WriteOnly Property TabControl() As Windows.Forms.TabControl
        Set(ByVal Value As Windows.Forms.TabControl)
            If Not bIsTabClassInitialized Then InitializeTabsClass()
        End Set
    End Property
End Class

''' <summary>
''' Same lazy pattern as clsMyCalibrationTabs, for the sixteen TabNames below on
''' frmMain.TabControl1.
''' </summary>
Public Class clsMyTabs
    Public Enum TabNames
        TabStartup
        TabSetup1
        TabSetup2
        TabSetup3
        TabSetup4
        TabMonitor1
        TabMonitor2
        TabErrors
        TabComSetup
        TabConfig
        TabCalibration
        TabLabel
        TabSetup5
        TabSetup6
        TabSetup7
        TabMonitor3
    End Enum
    Public Tabs As New clsTabs
    Dim bIsTabClassInitialized As Boolean = False
    Dim mTabControl As TabControl

    Public Sub show(ByVal TabName As TabNames)
        If Not bIsTabClassInitialized Then InitializeTabsClass()
        Tabs.ShowTab(TabName.ToString)
    End Sub

    Public Sub hide(ByVal TabName As TabNames)
        If Not bIsTabClassInitialized Then InitializeTabsClass()
        Tabs.HideTab(TabName.ToString)
    End Sub

    Public Sub SelectTab(ByVal TabName As TabNames)
        If Not bIsTabClassInitialized Then InitializeTabsClass()
        Tabs.SelectTab(TabName.ToString)
    End Sub

    Private Sub InitializeTabsClass()
        Tabs.TabControl = frmMain.TabControl1
        bIsTabClassInitialized = True
        ' Registration order differs from enum order; only TabStartup, TabComSetup and TabLabel
        ' get True as the second argument.
        Tabs.Initialize(TabNames.TabStartup.ToString, True)
        Tabs.Initialize(TabNames.TabSetup1.ToString, False)
        Tabs.Initialize(TabNames.TabSetup2.ToString, False)
        Tabs.Initialize(TabNames.TabSetup3.ToString, False)
        Tabs.Initialize(TabNames.TabSetup4.ToString, False)
        Tabs.Initialize(TabNames.TabSetup5.ToString, False)
        Tabs.Initialize(TabNames.TabSetup6.ToString, False)
        Tabs.Initialize(TabNames.TabSetup7.ToString, False)
        Tabs.Initialize(TabNames.TabMonitor1.ToString, False)
        Tabs.Initialize(TabNames.TabMonitor2.ToString, False)
        Tabs.Initialize(TabNames.TabMonitor3.ToString, False)
        Tabs.Initialize(TabNames.TabErrors.ToString, False)
        Tabs.Initialize(TabNames.TabComSetup.ToString, True)
        Tabs.Initialize(TabNames.TabConfig.ToString, False)
        Tabs.Initialize(TabNames.TabCalibration.ToString, False)
        Tabs.Initialize(TabNames.TabLabel.ToString, True)
    End Sub
    ''' <summary>
    ''' Value is ignored here too; the bound control is always frmMain.TabControl1.
    ''' </summary>
    WriteOnly Property TabControl() As Windows.Forms.TabControl
        Set(ByVal Value As Windows.Forms.TabControl)
            If Not bIsTabClassInitialized Then InitializeTabsClass()
        End Set
    End Property
End Class
