' Stand-in for Infragistics.Win.UltraWinExplorerBar: a column of groups, each a header with a button
' per item. Clicking an item raises ItemClick with it; a group's Enabled and Visible turn its items
' off and on. Style members only dress the bar and are plain properties.
Imports System.ComponentModel

Namespace Infragistics.Win.UltraWinExplorerBar

    Public Enum GroupStyle
        [Default]
    End Enum

    Public Enum UltraExplorerBarStyle
        [Default]
    End Enum

    Public Enum UltraExplorerBarViewStyle
        [Default]
    End Enum

    Public Class ItemEventArgs
        Inherits EventArgs

        Public Sub New(ByVal item As UltraExplorerBarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As UltraExplorerBarItem
    End Class

    Public Class AppearancesSmall
        Public Property Appearance As Appearance
    End Class

    Public Class UltraExplorerBarItemSettings
        Public ReadOnly Property AppearancesSmall As New AppearancesSmall
    End Class

    Public Class UltraExplorerBarGroupSettings
        Public Property Style As GroupStyle
    End Class

    Public Class UltraExplorerBarItem
        Public Property Key As String
        Public Property Text As String
        Public ReadOnly Property Settings As New UltraExplorerBarItemSettings
    End Class

    Public Class UltraExplorerBarGroup
        ' The group as shown: its header and item buttons.
        Friend ReadOnly Panel As New FlowLayoutPanel With {.FlowDirection = FlowDirection.TopDown, .WrapContents = False, .AutoSize = True, .Margin = New Padding(0, 0, 0, 8)}

        Public Property Key As String
        Public Property Text As String
        Public ReadOnly Property Items As New List(Of UltraExplorerBarItem)

        Public Property Enabled As Boolean
            Get
                Return Panel.Enabled
            End Get
            Set(ByVal value As Boolean)
                Panel.Enabled = value
            End Set
        End Property

        Private m_Visible As Boolean = True

        Public Property Visible As Boolean
            Get
                Return m_Visible
            End Get
            Set(ByVal value As Boolean)
                m_Visible = value
                Panel.Visible = value
            End Set
        End Property
    End Class

    Public Class UltraExplorerBar
        Inherits FlowLayoutPanel
        Implements ISupportInitialize

        Public Event ItemClick(ByVal sender As Object, ByVal e As ItemEventArgs)

        Public Property AcceptsFocus As DefaultableBoolean
        Public Property Style As UltraExplorerBarStyle
        Public Property ViewStyle As UltraExplorerBarViewStyle
        Public ReadOnly Property GroupSettings As New UltraExplorerBarGroupSettings
        Public ReadOnly Property Groups As New List(Of UltraExplorerBarGroup)

        Public Sub New()
            FlowDirection = FlowDirection.TopDown
            WrapContents = False
            AutoScroll = True
            BackColor = Color.FromArgb(214, 223, 247)
        End Sub

        ' The groups are shown once the designer has filled them in.
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ' In this stub, groups and items become controls only here, once, with item buttons
            ' sized to the bar's width at that moment, so a group or item added after EndInit
            ' never shows. This is unlike Infragistics, whose bar also shows groups and items
            ' added later.
            For Each group As UltraExplorerBarGroup In Groups
                group.Panel.Controls.Add(New Label With {.Text = group.Text, .AutoSize = True, .Font = New Font(Font, FontStyle.Bold), .Margin = New Padding(3, 6, 3, 3)})
                For Each item As UltraExplorerBarItem In group.Items
                    Dim button As New Button With {.Text = item.Text, .Width = Width - 12, .FlatStyle = FlatStyle.Flat, .TextAlign = ContentAlignment.MiddleLeft}
                    button.FlatAppearance.BorderSize = 0
                    AddHandler button.Click, Sub(s, e) RaiseEvent ItemClick(Me, New ItemEventArgs(item))
                    group.Panel.Controls.Add(button)
                Next
                Controls.Add(group.Panel)
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
    End Class

End Namespace
