' Stand-in for the Infragistics Windows Forms controls: the tab control of
' Infragistics.Win.UltraWinTabControl, built on the WinForms TabControl and TabPage.
Imports System.ComponentModel
Imports Infragistics.Win.UltraWinTabs

Namespace Infragistics.Win.UltraWinTabs
    Public Enum TabOrientation
        LeftTop = 1
    End Enum
    Public Enum TextOrientation
        Horizontal = 1
    End Enum
End Namespace

Namespace Infragistics.Win.UltraWinTabControl

    Public Enum ViewStyle
        VisualStudio = 1
    End Enum

    ''' <summary>A tab: its caption and the page it shows.</summary>
    Public Class UltraTab
        Public Property Text As String
        Public Property TabPage As UltraTabPageControl
    End Class

    Public Class UltraTabPageControl
        Inherits TabPage
    End Class

    ''' <summary>The page of controls shared by all tabs; it is never shown as a tab of its own.</summary>
    Public Class UltraTabSharedControlsPage
        Inherits TabPage
    End Class

    Public Class UltraTabsCollection
        Private ReadOnly _owner As TabControl
        Friend Sub New(owner As TabControl)
            _owner = owner
        End Sub
        ''' <summary>The tab control shows exactly these tabs, in this order, with their texts.</summary>
        Public Sub AddRange(tabs As UltraTab())
            _owner.TabPages.Clear()
            For Each t In tabs
                t.TabPage.Text = t.Text
                _owner.TabPages.Add(t.TabPage)
            Next
        End Sub
    End Class

    ''' <summary>A TabControl whose tabs come from Tabs; the pages added to Controls before are replaced by them.</summary>
    Public Class UltraTabControl
        Inherits TabControl
        Implements ISupportInitialize
        Public Sub New()
            Tabs = New UltraTabsCollection(Me)
        End Sub
        Public ReadOnly Property Tabs As UltraTabsCollection
        Public Shadows Property Appearance As Appearance
        Public Property SharedControlsPage As UltraTabSharedControlsPage
        Public Property TabOrientation As TabOrientation
        Public Property TextOrientation As TextOrientation
        Public Property ViewStyle As ViewStyle
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
