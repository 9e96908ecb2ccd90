' Turns a cMenuInfo tree into a Windows Forms ContextMenu. Group nodes become submenus built by
' recursion, and every other node becomes a clickable item that shares the one click handler.
' GetFieldMenu links the tree building in cFieldMenu to this conversion.
Imports System.Windows.Forms

Public Class cMenus
    Public Shared Function GetMenuFromMenuInfo(ByRef p_colItems As ObjectModel.Collection(Of cMenuInfo), ByRef p_fnOnClick As EventHandler) As ContextMenu
        Dim menu As New ContextMenu
        Dim menuItem As MenuItem

        For Each menuInfo As cMenuInfo In p_colItems
            If TypeOf menuInfo Is cMenuGroupInfo Then
                menuItem = menu.MenuItems.Add(menuInfo.Caption)
                ' The recursively built submenu is merged under this entry, and group entries get
                ' no click handler of their own.
                menuItem.MergeMenu(GetMenuFromMenuInfo(DirectCast(menuInfo, cMenuGroupInfo).Items, p_fnOnClick))
            Else
                menuItem = menu.MenuItems.Add(menuInfo.Caption, p_fnOnClick)
            End If

            ' Tag keeps the source node, so the click handler can recover the chosen cMenuInfo,
            ' such as its parameter field, from the clicked MenuItem.
            menuItem.Tag = menuInfo
        Next

        Return menu
    End Function

    Public Function GetFieldMenu(ByRef p_dsFields As dsFields, ByRef p_dsMenu As dsMenu, _
                                ByVal p_iTableMask As Integer, ByVal p_iUser_ID As Integer, ByRef p_fnOnClick As EventHandler, _
                                ByVal p_bShowFilterMenu As Boolean, p_bShowMAs As Boolean, allowIntraday As Boolean) As ContextMenu
        Dim cFieldMenu As New cFieldMenu

        Dim items = cFieldMenu.GetFieldMenu(p_dsFields, p_dsMenu, p_iTableMask, p_bShowFilterMenu, p_bShowMAs, allowIntraday)

        Return GetMenuFromMenuInfo(items, p_fnOnClick)
    End Function


End Class
