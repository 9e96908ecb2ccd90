''' <summary>
''' Builds a tree of cMenuInfo nodes from the menu DataSet. There is one top-level node for each
''' table type selected in a mask, with nested groups and field items under it. Groups are read by
''' Parent_ID and OrderIndex, then filtered by their table mask and the filter and moving-average
''' switches. Each field item is turned into a cParameterField and wrapped through the overridable
''' GetMenuInfo. The same table type is passed down the whole subtree, and it decides which groups
''' and fields appear.
''' </summary>
Public Class cFieldMenu
	''' <summary>
	''' Group_ID of the group that is shown only when showFilterMenu is True.
	''' </summary>
	Private Const m_kiFilterByGroup_ID As Integer = 5
	''' <summary>
	''' This constant and the next are the two Group_IDs that are shown only when showMovingAverages
	''' is True.
	''' </summary>
	Private Const m_kiMAGroupID1 As Integer = 8
	Private Const m_kiMAGroupID2 As Integer = 9

	''' <summary>
	''' Top-level nodes are always added in the order Stocks, Industries, Sectors, for whichever of
	''' them are set in p_iTableMask. A mask with none of them set returns an empty collection.
	''' </summary>
	Public Function GetFieldMenu(ByRef p_dsFields As dsFields, ByRef p_dsMenu As dsMenu, _
								ByVal p_iTableMask As Integer, _
								ByVal p_bShowFilterMenu As Boolean, _
								p_bShowMAs As Boolean, allowIntraday As Boolean) _
								As ObjectModel.Collection(Of cMenuInfo)

        Dim menuItems As New ObjectModel.Collection(Of cMenuInfo)
		Dim cTableTypeInfo As cMenuGroupTableTypeInfo

		If cMaskFunctions.CompareMask(p_iTableMask, TableTypes.Stocks) Then
			' Stocks
			cTableTypeInfo = New cMenuGroupTableTypeInfo("Stocks", TableTypes.Stocks)
			menuItems.Add(cTableTypeInfo)
			AddMenuItems(p_dsFields, p_dsMenu, cTableTypeInfo, p_bShowFilterMenu, p_bShowMAs, allowIntraday)
		End If

		If cMaskFunctions.CompareMask(p_iTableMask, TableTypes.Industries) Then
			' Industries
			cTableTypeInfo = New cMenuGroupTableTypeInfo("Industries", TableTypes.Industries)
			menuItems.Add(cTableTypeInfo)
			AddMenuItems(p_dsFields, p_dsMenu, cTableTypeInfo, p_bShowFilterMenu, p_bShowMAs, allowIntraday)
		End If

		If cMaskFunctions.CompareMask(p_iTableMask, TableTypes.Sectors) Then
			' Sectors
			cTableTypeInfo = New cMenuGroupTableTypeInfo("Sectors", TableTypes.Sectors)
			menuItems.Add(cTableTypeInfo)
			AddMenuItems(p_dsFields, p_dsMenu, cTableTypeInfo, p_bShowFilterMenu, p_bShowMAs, allowIntraday)
		End If

		Return menuItems

	End Function

	Private Sub AddMenuItems(fieldDataSet As dsFields, menuDataSet As dsMenu, tableTypeInfo As cMenuGroupTableTypeInfo, showFilterMenu As Boolean, showMovingAverages As Boolean, allowIntraday As Boolean)
		Dim rowsMenuGroup As dsMenu.MenuGroupsRow()
		Dim rowsMenuItem As dsMenu.MenuItemsRow()
		Dim iParentGroup_ID As Integer
		Dim groupRow As dsMenu.MenuGroupsRow
		Dim itemRow As dsMenu.MenuItemsRow
		Dim newGroupTableInfo As cMenuInfo
		Dim eTableType As TableTypes = tableTypeInfo.TableType

		' A plain table-type node selects the root groups, those whose Parent_ID is null. A
		' field-group node selects its own children by Group_ID.
		If TypeOf tableTypeInfo Is cMenuFieldGroupInfo Then
			iParentGroup_ID = DirectCast(tableTypeInfo, cMenuFieldGroupInfo).FieldGroup_ID
			rowsMenuGroup = menuDataSet.MenuGroups.Select(String.Format("Parent_ID = {0}", iParentGroup_ID), _
															"OrderIndex Asc")
		Else
			rowsMenuGroup = menuDataSet.MenuGroups.Select("Parent_ID is null", "OrderIndex Asc")
		End If

		If Not rowsMenuGroup Is Nothing Then
			For Each groupRow In rowsMenuGroup

				' A group is kept only when its Table_Mask covers this table type and it is not
				' one of the groups hidden by the filter or moving-average switches.
				If cMaskFunctions.CompareMask(groupRow.Table_Mask, eTableType) _
					AndAlso (showFilterMenu Or groupRow.Group_ID <> m_kiFilterByGroup_ID) _
					AndAlso (showMovingAverages OrElse (groupRow.Group_ID <> m_kiMAGroupID1 And groupRow.Group_ID <> m_kiMAGroupID2)) Then
					newGroupTableInfo = _
					  New cMenuFieldGroupInfo(groupRow.Caption, tableTypeInfo.TableType, groupRow.Group_ID)

					tableTypeInfo.Items.Add(newGroupTableInfo)
					' Recursion follows Parent_ID links, so the menu depth matches the depth of
					' the group tree in the DataSet.
					AddMenuItems(fieldDataSet, menuDataSet, _
									DirectCast(newGroupTableInfo, cMenuGroupTableTypeInfo), _
									showFilterMenu, showMovingAverages, allowIntraday)
				End If
			Next
		End If

		' Field items are attached only under field groups, never directly under a top-level table
		' node. iParentGroup_ID was set by the matching branch above.
		If TypeOf tableTypeInfo Is cMenuFieldGroupInfo Then
			' Add fields
			rowsMenuItem = menuDataSet.MenuItems.Select(String.Format("Parent_ID={0}", iParentGroup_ID), _
														  "OrderIndex Asc, Caption Asc")

			If Not rowsMenuItem Is Nothing Then
                Dim cParameter As cParameterField
                For Each itemRow In rowsMenuItem
                    ' An item passes if its mask matches, or if FieldMaskOverride accepts it, or
                    ' if it is parameter 74696 on the Stocks table.
                    If cMaskFunctions.CompareMask(itemRow.Table_Mask, eTableType) OrElse FieldMaskOverride(itemRow.parameter_ID, eTableType) _
                        OrElse (itemRow.parameter_ID = 74696 And eTableType = TableTypes.Stocks) Then
                        ' Parameter IDs 32768 and 32769 are always left out, whatever their mask.
                        If Not (itemRow.parameter_ID = 32768 Or itemRow.parameter_ID = 32769) Then
							cParameter = GetParameterFromMenuItem(itemRow, eTableType)
							If allowIntraday Then
								tableTypeInfo.Items.Add(GetMenuInfo(cParameter))
							Else

                                ' Without intraday, only parameters whose data type is valid for
                                ' the Day or Week time type are kept.
                                If cParameter.DataType.ValidForTimeType(cDataType.TimeTypes.Day) OrElse cParameter.DataType.ValidForTimeType(cDataType.TimeTypes.Week) Then
                                    tableTypeInfo.Items.Add(GetMenuInfo(cParameter))
                                End If
                            End If

                        End If
					End If
				Next
			End If
		End If
	End Sub

	''' <summary>
	''' Overridable hook that lets a subclass wrap each parameter in a different cMenuInfo. By
	''' default it creates a cFieldMenuItemInfo.
	''' </summary>
	Protected Overridable Function GetMenuInfo(ByRef field As cParameterField) As cMenuInfo
		Return New cFieldMenuItemInfo(field)
	End Function

	''' <summary>
	''' Database nulls become Nothing for the minimum and maximum, and an empty string for the value
	''' list, before the cParameterField is built.
	''' </summary>
	Private Function GetParameterFromMenuItem(itemRow As dsMenu.MenuItemsRow, p_eTableType As TableTypes) As cParameterField
		Dim dMinum As Decimal? = Nothing
		Dim dMaximum As Decimal? = Nothing
		Dim sValueList As String = ""

		With itemRow

			If Not .IsMinimumNull Then
				dMinum = .Minimum
			End If

			If Not .IsMaximumNull Then
				dMaximum = .Maximum
			End If

			If Not .IsValueListNull Then
				sValueList = .ValueList
			End If


			Return New cParameterField(.parameter_ID, .Column_Name, .Caption, _
										.Table_Mask, _
										New cDataType(.DataType_ID, .Operator_Mask, .Programs_Mask, dMinum, dMaximum, sValueList, .Time_Mask), _
										.Column_Format, .Query_Caption, p_eTableType, .CanExport)

		End With
	End Function

	''' <summary>
	''' Accepts parameter -1 on Stocks, and -2 on Stocks or Industries. For example, (-2, Sectors)
	''' returns False, and every other ID returns False.
	''' </summary>
	Private Function FieldMaskOverride(p_iParameter_ID As Integer, p_eTableType As TableTypes) As Boolean
		If p_iParameter_ID = -1 OrElse p_iParameter_ID = -2 Then
			If p_eTableType = TableTypes.Stocks OrElse _
					(p_iParameter_ID = -2 AndAlso p_eTableType = TableTypes.Industries) Then
				Return True
			Else
				Return False
			End If
		Else
			Return False
		End If
	End Function
End Class
