' Stand-in for Infragistics.Win.UltraWinTabControl: a WinForms TabControl inside, one tab page per
' UltraTab, showing that tab's UltraTabPageControl. Style members only dress it and are plain
' properties.
Imports System.ComponentModel

Namespace Infragistics.Win.UltraWinTabs

    Public Enum TabLayoutStyle
        [Default]
    End Enum

End Namespace

Namespace Infragistics.Win.UltraWinTabControl

    Public Enum UltraTabControlStyle
        [Default]
    End Enum

    Public Class UltraTabPageControl
        Inherits Panel
    End Class

    Public Class UltraTabSharedControlsPage
        Inherits Panel
    End Class

    Public Class UltraTab
        Public Property Text As String
        Public Property TabPage As UltraTabPageControl
    End Class

    Public Class UltraTabsCollection
        Inherits List(Of UltraTab)

        Private ReadOnly m_Tabs As TabControl

        Friend Sub New(ByVal tabs As TabControl)
            m_Tabs = tabs
        End Sub

        Public Shadows Sub AddRange(ByVal tabs As UltraTab())
            MyBase.AddRange(tabs)
            For Each tab As UltraTab In tabs
                Dim page As New TabPage(tab.Text)
                tab.TabPage.Dock = DockStyle.Fill
                page.Controls.Add(tab.TabPage)
                m_Tabs.TabPages.Add(page)
            Next
        End Sub
    End Class

    Public Class UltraTabControl
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly m_Tabs As New TabControl With {.Dock = DockStyle.Fill}

        Public Sub New()
            Controls.Add(m_Tabs)
            Tabs = New UltraTabsCollection(m_Tabs)
        End Sub

        Public ReadOnly Property Tabs As UltraTabsCollection
        ''' <summary>
        ''' Controls on SharedControlsPage are never shown in this stub. Infragistics shows them on
        ''' every tab.
        ''' </summary>
        Public Property SharedControlsPage As UltraTabSharedControlsPage
        Public Property SelectedTabAppearance As Appearance
        Public Property Style As UltraTabControlStyle
        Public Property TabLayoutStyle As UltraWinTabs.TabLayoutStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
