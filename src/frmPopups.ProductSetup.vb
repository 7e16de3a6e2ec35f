Imports MetroFramework.Forms
Imports System.ServiceModel
Imports MetroFramework

Partial Public Class frmPopups
    Inherits MetroForm

    '------------------------------------------------------------------------------------
    '--------------------------------------------------------------------Product Setup
    Public Sub doLoadFreshProduct()
        ' Rebuilds the product setup screen from productTypes and productTypeOptions: tab titles,
        ' the four type headers, and the 4 × 30 option rows. Removing all four pages before adding
        ' them back leaves exactly pages 1 to 4, in that order, whatever an earlier call removed.
        ' This way the fixed indices 0 to 3 below name the same pages until the branches drop the
        ' unused ones.
        metroTabControl.TabPages.Remove(metroTabPage1)
        ' Each Remove call names a page object, not a position, so the four calls reach the same
        ' pages wherever the previous load left them in the collection. A page dropped by an
        ' earlier load is not destroyed. Its field still holds it, which is what lets the Add
        ' calls below put it back with its fields and combos intact.
        metroTabControl.TabPages.Remove(metroTabPage2)
        metroTabControl.TabPages.Remove(metroTabPage3)
        metroTabControl.TabPages.Remove(metroTabPage4)
        ' TabPages.Add appends at the end, so the order of these four calls sets the left-to-right
        ' tab order, and from here on index 0 is page 1, index 1 is page 2, and so on. Reordering
        ' these calls would make every fixed-index title write below land on a different page.
        metroTabControl.TabPages.Add(metroTabPage1)
        metroTabControl.TabPages.Add(metroTabPage2)
        metroTabControl.TabPages.Add(metroTabPage3)
        metroTabControl.TabPages.Add(metroTabPage4)
        ' Titles are blanked first so no tab keeps a name from a previous load. With more than
        ' four types, no branch below matches, and all four tabs stay present without titles.
        metroTabControl.TabPages(0).Text = ""
        metroTabControl.TabPages(1).Text = ""
        metroTabControl.TabPages(2).Text = ""
        metroTabControl.TabPages(3).Text = ""
        ' The tab right after the last type is titled "New?" for adding a group, and every page
        ' past it is removed. Example: two types give the titles type 1, type 2, "New?", and page
        ' 4 is dropped. Four types fill every tab and offer no "New?" tab. The titles are set
        ' before the removals, while all four indices are still valid.
        If productTypes.Count = 0 Then
            ' With no types, productTypes(0) is never read, so an empty list cannot throw here.
            ' Page 1 becomes the only tab, and its title offers a new group.
            metroTabControl.TabPages(0).Text = "New?"
            ' The title is written by index before any page is removed, while index 0 still means
            ' page 1. The removals name their pages, so their order among themselves does not
            ' matter. Removing by index instead would shift the later positions after the first
            ' removal.
            metroTabControl.TabPages.Remove(metroTabPage2)
            metroTabControl.TabPages.Remove(metroTabPage3)
            metroTabControl.TabPages.Remove(metroTabPage4)
        ElseIf productTypes.Count = 1 Then
            ' The tab shows the type's short t_type value. The longer t_typeDesc value goes only
            ' to the header fields in the types loop below. The same t_typeProperty string is
            ' later written to t_type_1, so tab 1 and the group 1 header show the same name.
            metroTabControl.TabPages(0).Text = productTypes(0).t_typeProperty
            ' Example: one type named "Size" gives two tabs, "Size" then "New?". Pages 3 and 4 are
            ' dropped next, and they come back only on a later load that has enough types.
            metroTabControl.TabPages(1).Text = "New?"
            metroTabControl.TabPages.Remove(metroTabPage3)
            metroTabControl.TabPages.Remove(metroTabPage4)
        ElseIf productTypes.Count = 2 Then
            metroTabControl.TabPages(0).Text = productTypes(0).t_typeProperty
            metroTabControl.TabPages(1).Text = productTypes(1).t_typeProperty
            ' With two types, the third tab is the add-a-group tab. Only page 4 is removed,
            ' because pages 1 and 2 carry types and page 3 carries "New?".
            metroTabControl.TabPages(2).Text = "New?"
            metroTabControl.TabPages.Remove(metroTabPage4)
        ElseIf productTypes.Count = 3 Then
            metroTabControl.TabPages(0).Text = productTypes(0).t_typeProperty
            metroTabControl.TabPages(1).Text = productTypes(1).t_typeProperty
            metroTabControl.TabPages(2).Text = productTypes(2).t_typeProperty
            ' With three types, no page is removed. Page 4 stays as the add-a-group tab, and all
            ' four indices written here exist.
            metroTabControl.TabPages(3).Text = "New?"
        ElseIf productTypes.Count = 4 Then
            ' No Remove call appears in this branch, so all four pages added above stay. Every
            ' productTypes index read here is below Count, which is exactly 4 in this branch.
            metroTabControl.TabPages(0).Text = productTypes(0).t_typeProperty
            metroTabControl.TabPages(1).Text = productTypes(1).t_typeProperty
            metroTabControl.TabPages(2).Text = productTypes(2).t_typeProperty
            metroTabControl.TabPages(3).Text = productTypes(3).t_typeProperty
        End If

        ' When there are no options at all, page 1 is titled "New?" and every other tab kept above
        ' is blanked. This replaces the type names just set. Each branch touches only as many tabs
        ' as the type count left in place: the count plus one, capped at four. Example: one type
        ' leaves two pages, and only indices 0 and 1 are written. Any exception is still
        ' swallowed, leaving the titles as they stood at that point.
        If productTypeOptions.Count = 0 Then
            Try
                ' With no types, page 1 is the only page left and already reads "New?", so only
                ' index 0 is touched.
                If productTypes.Count = 0 Then
                    metroTabControl.TabPages(0).Text = "New?"
                ElseIf productTypes.Count = 1 Then
                    ' Example: one type with no visible options leaves two tabs reading "New?" and
                    ' blank. Only the tab titles change here. The types loop below still writes
                    ' type 1's name, description, min and max into the group 1 header fields.
                    metroTabControl.TabPages(0).Text = "New?"
                    metroTabControl.TabPages(1).Text = ""
                ElseIf productTypes.Count = 2 Then
                    ' With two types, three pages were left in place, so indices 0 to 2 exist.
                    ' Page 3, which read "New?", is blanked here and the title moves to page 1.
                    metroTabControl.TabPages(0).Text = "New?"
                    metroTabControl.TabPages(1).Text = ""
                    metroTabControl.TabPages(2).Text = ""
                Else
                    ' This Else covers three types, four types, and more than four. In every one
                    ' of these cases no page was removed above, so all four indices exist. The
                    ' type names written earlier on pages 2 to 4 are replaced with blanks.
                    metroTabControl.TabPages(0).Text = "New?"
                    metroTabControl.TabPages(1).Text = ""
                    metroTabControl.TabPages(2).Text = ""
                    metroTabControl.TabPages(3).Text = ""
                End If
            Catch ex As Exception
            End Try
        End If

        '-------------------------------------------------------------------clear all
        t_type_1.Text = ""
        t_typeLong_1.Text = ""
        ' -1 is the one negative value SelectedIndex accepts. It removes the selection instead of
        ' choosing an item, so a group with no type shows empty min and max boxes after the load.
        t_min_1.SelectedIndex = -1
        t_max_1.SelectedIndex = -1
        t_type_2.Text = ""
        t_typeLong_2.Text = ""
        t_min_2.SelectedIndex = -1
        t_max_2.SelectedIndex = -1
        t_type_3.Text = ""
        t_typeLong_3.Text = ""
        t_min_3.SelectedIndex = -1
        t_max_3.SelectedIndex = -1
        t_type_4.Text = ""
        t_typeLong_4.Text = ""
        t_min_4.SelectedIndex = -1
        t_max_4.SelectedIndex = -1
        t_name_1_1.Text = ""
        ' From the line above through the group 4 block, all 240 fields are blanked: 4 groups × 30
        ' rows × a name and a price. The fill below writes only rows that receive an option.
        ' Without this step, a group that now has fewer options would still show rows from the
        ' earlier load.
        t_price_1_1.Text = ""
        t_name_1_2.Text = ""
        t_price_1_2.Text = ""
        t_name_1_3.Text = ""
        t_price_1_3.Text = ""
        t_name_1_4.Text = ""
        t_price_1_4.Text = ""
        t_name_1_5.Text = ""
        t_price_1_5.Text = ""
        t_name_1_6.Text = ""
        t_price_1_6.Text = ""
        t_name_1_7.Text = ""
        t_price_1_7.Text = ""
        t_name_1_8.Text = ""
        t_price_1_8.Text = ""
        t_name_1_9.Text = ""
        t_price_1_9.Text = ""
        t_name_1_10.Text = ""
        t_price_1_10.Text = ""
        t_name_1_11.Text = ""
        t_price_1_11.Text = ""
        t_name_1_12.Text = ""
        t_price_1_12.Text = ""
        t_name_1_13.Text = ""
        t_price_1_13.Text = ""
        t_name_1_14.Text = ""
        t_price_1_14.Text = ""
        t_name_1_15.Text = ""
        t_price_1_15.Text = ""
        t_name_1_16.Text = ""
        t_price_1_16.Text = ""
        t_name_1_17.Text = ""
        t_price_1_17.Text = ""
        t_name_1_18.Text = ""
        t_price_1_18.Text = ""
        t_name_1_19.Text = ""
        t_price_1_19.Text = ""
        t_name_1_20.Text = ""
        t_price_1_20.Text = ""
        t_name_1_21.Text = ""
        t_price_1_21.Text = ""
        t_name_1_22.Text = ""
        t_price_1_22.Text = ""
        t_name_1_23.Text = ""
        t_price_1_23.Text = ""
        t_name_1_24.Text = ""
        t_price_1_24.Text = ""
        t_name_1_25.Text = ""
        t_price_1_25.Text = ""
        t_name_1_26.Text = ""
        t_price_1_26.Text = ""
        t_name_1_27.Text = ""
        t_price_1_27.Text = ""
        t_name_1_28.Text = ""
        t_price_1_28.Text = ""
        t_name_1_29.Text = ""
        t_price_1_29.Text = ""
        t_name_1_30.Text = ""
        t_price_1_30.Text = ""

        ' Group 2 rows are cleared even when page 2 has just been removed. The page object stays
        ' in its field and returns on a later load, so its name and price fields must be emptied
        ' here either way, or stale rows would reappear with it.
        t_name_2_1.Text = ""
        t_price_2_1.Text = ""
        t_name_2_2.Text = ""
        t_price_2_2.Text = ""
        t_name_2_3.Text = ""
        t_price_2_3.Text = ""
        t_name_2_4.Text = ""
        t_price_2_4.Text = ""
        t_name_2_5.Text = ""
        t_price_2_5.Text = ""
        t_name_2_6.Text = ""
        t_price_2_6.Text = ""
        t_name_2_7.Text = ""
        t_price_2_7.Text = ""
        t_name_2_8.Text = ""
        t_price_2_8.Text = ""
        t_name_2_9.Text = ""
        t_price_2_9.Text = ""
        t_name_2_10.Text = ""
        t_price_2_10.Text = ""
        t_name_2_11.Text = ""
        t_price_2_11.Text = ""
        t_name_2_12.Text = ""
        t_price_2_12.Text = ""
        t_name_2_13.Text = ""
        t_price_2_13.Text = ""
        t_name_2_14.Text = ""
        t_price_2_14.Text = ""
        t_name_2_15.Text = ""
        t_price_2_15.Text = ""
        t_name_2_16.Text = ""
        t_price_2_16.Text = ""
        t_name_2_17.Text = ""
        t_price_2_17.Text = ""
        t_name_2_18.Text = ""
        t_price_2_18.Text = ""
        t_name_2_19.Text = ""
        t_price_2_19.Text = ""
        t_name_2_20.Text = ""
        t_price_2_20.Text = ""
        t_name_2_21.Text = ""
        t_price_2_21.Text = ""
        t_name_2_22.Text = ""
        t_price_2_22.Text = ""
        t_name_2_23.Text = ""
        t_price_2_23.Text = ""
        t_name_2_24.Text = ""
        t_price_2_24.Text = ""
        t_name_2_25.Text = ""
        t_price_2_25.Text = ""
        t_name_2_26.Text = ""
        t_price_2_26.Text = ""
        t_name_2_27.Text = ""
        t_price_2_27.Text = ""
        t_name_2_28.Text = ""
        t_price_2_28.Text = ""
        t_name_2_29.Text = ""
        t_price_2_29.Text = ""
        t_name_2_30.Text = ""
        t_price_2_30.Text = ""

        ' Group 3 rows are cleared the same way. With one or two types, no option can reach group
        ' 3, so these blanks are what page 3 shows when it carries "New?".
        t_name_3_1.Text = ""
        t_price_3_1.Text = ""
        t_name_3_2.Text = ""
        t_price_3_2.Text = ""
        t_name_3_3.Text = ""
        t_price_3_3.Text = ""
        t_name_3_4.Text = ""
        t_price_3_4.Text = ""
        t_name_3_5.Text = ""
        t_price_3_5.Text = ""
        t_name_3_6.Text = ""
        t_price_3_6.Text = ""
        t_name_3_7.Text = ""
        t_price_3_7.Text = ""
        t_name_3_8.Text = ""
        t_price_3_8.Text = ""
        t_name_3_9.Text = ""
        t_price_3_9.Text = ""
        t_name_3_10.Text = ""
        t_price_3_10.Text = ""
        t_name_3_11.Text = ""
        t_price_3_11.Text = ""
        t_name_3_12.Text = ""
        t_price_3_12.Text = ""
        t_name_3_13.Text = ""
        t_price_3_13.Text = ""
        t_name_3_14.Text = ""
        t_price_3_14.Text = ""
        t_name_3_15.Text = ""
        t_price_3_15.Text = ""
        t_name_3_16.Text = ""
        t_price_3_16.Text = ""
        t_name_3_17.Text = ""
        t_price_3_17.Text = ""
        t_name_3_18.Text = ""
        t_price_3_18.Text = ""
        t_name_3_19.Text = ""
        t_price_3_19.Text = ""
        t_name_3_20.Text = ""
        t_price_3_20.Text = ""
        t_name_3_21.Text = ""
        t_price_3_21.Text = ""
        t_name_3_22.Text = ""
        t_price_3_22.Text = ""
        t_name_3_23.Text = ""
        t_price_3_23.Text = ""
        t_name_3_24.Text = ""
        t_price_3_24.Text = ""
        t_name_3_25.Text = ""
        t_price_3_25.Text = ""
        t_name_3_26.Text = ""
        t_price_3_26.Text = ""
        t_name_3_27.Text = ""
        t_price_3_27.Text = ""
        t_name_3_28.Text = ""
        t_price_3_28.Text = ""
        t_name_3_29.Text = ""
        t_price_3_29.Text = ""
        t_name_3_30.Text = ""
        t_price_3_30.Text = ""

        ' Group 4 rows can be filled only when at least four types are loaded. With fewer types,
        ' an option that would reach the typeIDs(3) test throws instead. So after most loads these
        ' blanks are all that group 4 shows.
        t_name_4_1.Text = ""
        t_price_4_1.Text = ""
        t_name_4_2.Text = ""
        t_price_4_2.Text = ""
        t_name_4_3.Text = ""
        t_price_4_3.Text = ""
        t_name_4_4.Text = ""
        t_price_4_4.Text = ""
        t_name_4_5.Text = ""
        t_price_4_5.Text = ""
        t_name_4_6.Text = ""
        t_price_4_6.Text = ""
        t_name_4_7.Text = ""
        t_price_4_7.Text = ""
        t_name_4_8.Text = ""
        t_price_4_8.Text = ""
        t_name_4_9.Text = ""
        t_price_4_9.Text = ""
        t_name_4_10.Text = ""
        t_price_4_10.Text = ""
        t_name_4_11.Text = ""
        t_price_4_11.Text = ""
        t_name_4_12.Text = ""
        t_price_4_12.Text = ""
        t_name_4_13.Text = ""
        t_price_4_13.Text = ""
        t_name_4_14.Text = ""
        t_price_4_14.Text = ""
        t_name_4_15.Text = ""
        t_price_4_15.Text = ""
        t_name_4_16.Text = ""
        t_price_4_16.Text = ""
        t_name_4_17.Text = ""
        t_price_4_17.Text = ""
        t_name_4_18.Text = ""
        t_price_4_18.Text = ""
        t_name_4_19.Text = ""
        t_price_4_19.Text = ""
        t_name_4_20.Text = ""
        t_price_4_20.Text = ""
        t_name_4_21.Text = ""
        t_price_4_21.Text = ""
        t_name_4_22.Text = ""
        t_price_4_22.Text = ""
        t_name_4_23.Text = ""
        t_price_4_23.Text = ""
        t_name_4_24.Text = ""
        t_price_4_24.Text = ""
        t_name_4_25.Text = ""
        t_price_4_25.Text = ""
        t_name_4_26.Text = ""
        t_price_4_26.Text = ""
        t_name_4_27.Text = ""
        t_price_4_27.Text = ""
        t_name_4_28.Text = ""
        t_price_4_28.Text = ""
        t_name_4_29.Text = ""
        t_price_4_29.Text = ""
        t_name_4_30.Text = ""
        ' From here on every name and price field is empty. Any row text visible after the load
        ' comes from the options loop below, in that loop's placement order.
        t_price_4_30.Text = ""
        '-------------------------------------------------------------------clear all
        '
        '
        '-------------------------------------------------------------------populate types
        metroTabControl.SelectedTab = metroTabPage1
        ' Page 1 is the only page this method never removes, so it can always be selected. The
        ' screen therefore opens on the first group, or on "New?" when there are no types.
        Dim typeIDs As New List(Of Integer)
        ' With no types, Count - 1 is -1 and the body never runs. typeIDs then stays empty, and
        ' every option read later fails at the first typeIDs lookup.
        For i As Integer = 0 To productTypes.Count - 1
            ' This local has no initializer, and Visual Basic keeps the value of a local declared
            ' inside a loop body from one pass to the next. A stored maximum other than 1, 2 or
            ' 100 matches none of the branches below, so the max combo gets the previous type's
            ' index, or 0 for the first type, instead of being cleared.
            Dim t_maxProperty As Integer
            ' The stored maximum maps to a position in the max combo: 1 goes to index 0, 2 to
            ' index 1 and 100 to index 2. The combo's items must therefore stay in that order.
            ' Example: a group saved with maximum 100 shows the combo's third item.
            If productTypes(i).t_maxProperty = 1 Then
                t_maxProperty = 0
            ElseIf productTypes(i).t_maxProperty = 2 Then
                t_maxProperty = 1
            ElseIf productTypes(i).t_maxProperty = 100 Then
                ' Only the stored maxima 1, 2 and 100 have a mapping. The stored minimum gets no
                ' such mapping and goes straight into SelectedIndex, so the two combos follow
                ' different rules for what a stored value means.
                t_maxProperty = 2
            End If
            ' typeIDs(k) holds the ID of the type whose header and tab are number k + 1. The
            ' options loop matches on this list, so it must be filled in the same order as
            ' productTypes and the tab titles.
            typeIDs.Add(productTypes(i).t_typeIDProperty)
            ' Only the first four types reach a set of header fields. A fifth or later type is
            ' still added to typeIDs, but it gets no fields and no tab.
            If i = 0 Then
                ' Pass i = 0 fills group 1. Here the name comes from the t_type column and the
                ' description from the t_typeDesc column, as mapped in getProductTypes. Both
                ' strings are written as stored, with no trimming.
                t_type_1.Text = productTypes(i).t_typeProperty
                t_typeLong_1.Text = productTypes(i).t_typeDescriptionProperty
                ' The stored minimum is used directly as the index. Minimum 0 selects the first
                ' item and minimum 2 the third, so the min combo must list its values from 0
                ' upward with no gaps. A value below -1 or at or past the item count makes
                ' SelectedIndex throw ArgumentOutOfRangeException. Groups 2 to 4 below follow the
                ' same rule.
                t_min_1.SelectedIndex = productTypes(i).t_minProperty
                ' This is the index derived above from the stored maximum, not the stored value
                ' itself.
                t_max_1.SelectedIndex = t_maxProperty
            ElseIf i = 1 Then
                ' Pass i = 1 fills group 2. The same position picked the second tab title in the
                ' branches above and the second entry of typeIDs, so tab 2, the group 2 header and
                ' the group 2 option rows all describe productTypes(1).
                t_type_2.Text = productTypes(i).t_typeProperty
                t_typeLong_2.Text = productTypes(i).t_typeDescriptionProperty
                ' No Try surrounds this loop. An out-of-range minimum throws out of
                ' doLoadFreshProduct after the clears and the earlier groups' headers are written
                ' but before any option row is placed. The selection handler has no Try either, so
                ' the exception leaves that handler as well.
                t_min_2.SelectedIndex = productTypes(i).t_minProperty
                ' Example: type 1 stores maximum 2, so its max combo gets index 1. Type 2 stores
                ' maximum 5, which no branch maps, so t_maxProperty still holds 1 and group 2's
                ' max combo also shows the second item.
                t_max_2.SelectedIndex = t_maxProperty
            ElseIf i = 2 Then
                t_type_3.Text = productTypes(i).t_typeProperty
                t_typeLong_3.Text = productTypes(i).t_typeDescriptionProperty
                t_min_3.SelectedIndex = productTypes(i).t_minProperty
                ' Pass i = 2 fills group 3. It runs only when at least three types exist, matching
                ' the third tab, which carries a type name only in that case.
                t_max_3.SelectedIndex = t_maxProperty
            ElseIf i = 3 Then
                t_type_4.Text = productTypes(i).t_typeProperty
                t_typeLong_4.Text = productTypes(i).t_typeDescriptionProperty
                t_min_4.SelectedIndex = productTypes(i).t_minProperty
                ' Pass i = 3 fills group 4, the last header set. Any pass with i of 4 or more
                ' matches no branch, so such a type changes nothing here beyond typeIDs and the
                ' carried t_maxProperty value.
                t_max_4.SelectedIndex = t_maxProperty
            End If
        Next
        '-------------------------------------------------------------------populate types
        '
        '
        '-------------------------------------------------------------------populate options
        Dim opt_counter_1 As Integer = 1
        ' Each group keeps its own counter, so the rows in one group do not depend on how many
        ' options another group has.
        Dim opt_counter_2 As Integer = 1
        ' Each counter starts at 1 because the row numbers in the field names start at 1. A
        ' counter holding n means row n of that group is the next one to receive a named option.
        Dim opt_counter_3 As Integer = 1
        Dim opt_counter_4 As Integer = 1
        ' The loop walks every option exactly once and places it by type ID, not by list position.
        ' The options of different groups may therefore be interleaved in productTypeOptions.
        For i As Integer = 0 To productTypeOptions.Count - 1
            ' Options are matched to a group by comparing t_IDProperty with each type ID in turn,
            ' and the first match wins. If two types share an ID, all their options go to the
            ' earlier group. typeIDs(1) is read only when the option did not match typeIDs(0), and
            ' so on down the chain. So when fewer than four types are loaded, every option must
            ' belong to one of them, or the lookup reads past the end of the List(Of Integer) and
            ' throws ArgumentOutOfRangeException. With no types at all, any option throws here.
            ' With four types, an option whose ID matches none of them is skipped without error.
            If productTypeOptions(i).t_IDProperty = typeIDs(0) Then
                ' opt_counter_1 is the next free row of group 1, starting at 1. An option whose
                ' name is empty or only spaces takes no row, so rows stay packed. Example: options
                ' "Small", " ", "Large" land in rows 1 and 2, and row 3 stays blank. Rows follow
                ' the order of productTypeOptions, not the order of names or prices. Trim on a
                ' name that is Nothing throws NullReferenceException, so every option needs a name
                ' string. The thirty branches differ only in the row's two fields.
                If opt_counter_1 = 1 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    ' The test trims the name, but the field receives the name as stored. Example:
                    ' " Large " passes the test and appears with its surrounding spaces, while a
                    ' name of three spaces takes no row.
                    t_name_1_1.Text = productTypeOptions(i).t_itemProperty
                    ' The price is a Double, and assigning it to Text converts it to a string in
                    ' the current culture's format. Example: a stored price of 4.50 shows as
                    ' "4.5", and 4 shows as "4", so trailing zeros do not appear.
                    t_price_1_1.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_1 = 2 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_1_2.Text = productTypeOptions(i).t_itemProperty
                    t_price_1_2.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_1 = 3 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_1_3.Text = productTypeOptions(i).t_itemProperty
                    t_price_1_3.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_1 = 4 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_1_4.Text = productTypeOptions(i).t_itemProperty
                    t_price_1_4.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_1 = 5 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_1_5.Text = productTypeOptions(i).t_itemProperty
                    t_price_1_5.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_1 = 6 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_1_6.Text = productTypeOptions(i).t_itemProperty
                    t_price_1_6.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_1 = 7 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_1_7.Text = productTypeOptions(i).t_itemProperty
                    t_price_1_7.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_1 = 8 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_1_8.Text = productTypeOptions(i).t_itemProperty
                    t_price_1_8.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_1 = 9 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_1_9.Text = productTypeOptions(i).t_itemProperty
                    t_price_1_9.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_1 = 10 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_1_10.Text = productTypeOptions(i).t_itemProperty
                    t_price_1_10.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_1 = 11 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_1_11.Text = productTypeOptions(i).t_itemProperty
                    t_price_1_11.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_1 = 12 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_1_12.Text = productTypeOptions(i).t_itemProperty
                    t_price_1_12.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_1 = 13 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_1_13.Text = productTypeOptions(i).t_itemProperty
                    t_price_1_13.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_1 = 14 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_1_14.Text = productTypeOptions(i).t_itemProperty
                    t_price_1_14.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_1 = 15 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_1_15.Text = productTypeOptions(i).t_itemProperty
                    t_price_1_15.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_1 = 16 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_1_16.Text = productTypeOptions(i).t_itemProperty
                    t_price_1_16.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_1 = 17 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_1_17.Text = productTypeOptions(i).t_itemProperty
                    t_price_1_17.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_1 = 18 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_1_18.Text = productTypeOptions(i).t_itemProperty
                    t_price_1_18.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_1 = 19 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_1_19.Text = productTypeOptions(i).t_itemProperty
                    t_price_1_19.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_1 = 20 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_1_20.Text = productTypeOptions(i).t_itemProperty
                    t_price_1_20.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_1 = 21 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_1_21.Text = productTypeOptions(i).t_itemProperty
                    t_price_1_21.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_1 = 22 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_1_22.Text = productTypeOptions(i).t_itemProperty
                    t_price_1_22.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_1 = 23 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_1_23.Text = productTypeOptions(i).t_itemProperty
                    t_price_1_23.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_1 = 24 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_1_24.Text = productTypeOptions(i).t_itemProperty
                    t_price_1_24.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_1 = 25 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_1_25.Text = productTypeOptions(i).t_itemProperty
                    t_price_1_25.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_1 = 26 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_1_26.Text = productTypeOptions(i).t_itemProperty
                    t_price_1_26.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_1 = 27 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_1_27.Text = productTypeOptions(i).t_itemProperty
                    t_price_1_27.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_1 = 28 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_1_28.Text = productTypeOptions(i).t_itemProperty
                    t_price_1_28.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_1 = 29 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_1_29.Text = productTypeOptions(i).t_itemProperty
                    t_price_1_29.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_1 = 30 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_1_30.Text = productTypeOptions(i).t_itemProperty
                    ' Row 30 is the last field in group 1. Once the thirtieth named option is
                    ' written, the counter moves to 31, and no later option of group 1 reaches the
                    ' screen.
                    t_price_1_30.Text = productTypeOptions(i).t_priceProperty
                End If
                ' The counter moves only for named options, and it moves outside the row chain
                ' above. From the 31st named option of a group onward, the counter keeps rising,
                ' no branch matches, and those options are not shown anywhere on the screen.
                If productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    opt_counter_1 += 1
                End If
            ElseIf productTypeOptions(i).t_IDProperty = typeIDs(1) Then
                ' Group 2 uses the same row rules as group 1, with its own counter and fields;
                ' groups 3 and 4 repeat the pattern.
                If opt_counter_2 = 1 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    ' Example: options listed as A1 for group 1, B1 for group 2, then A2 for group
                    ' 1 put A1 and A2 in group 1 rows 1 and 2 and B1 in group 2 row 1. Each
                    ' counter moves only when its own group receives a named option.
                    t_name_2_1.Text = productTypeOptions(i).t_itemProperty
                    t_price_2_1.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_2 = 2 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_2_2.Text = productTypeOptions(i).t_itemProperty
                    t_price_2_2.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_2 = 3 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_2_3.Text = productTypeOptions(i).t_itemProperty
                    t_price_2_3.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_2 = 4 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_2_4.Text = productTypeOptions(i).t_itemProperty
                    t_price_2_4.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_2 = 5 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_2_5.Text = productTypeOptions(i).t_itemProperty
                    t_price_2_5.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_2 = 6 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_2_6.Text = productTypeOptions(i).t_itemProperty
                    t_price_2_6.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_2 = 7 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_2_7.Text = productTypeOptions(i).t_itemProperty
                    t_price_2_7.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_2 = 8 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_2_8.Text = productTypeOptions(i).t_itemProperty
                    t_price_2_8.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_2 = 9 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_2_9.Text = productTypeOptions(i).t_itemProperty
                    t_price_2_9.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_2 = 10 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_2_10.Text = productTypeOptions(i).t_itemProperty
                    t_price_2_10.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_2 = 11 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_2_11.Text = productTypeOptions(i).t_itemProperty
                    t_price_2_11.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_2 = 12 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_2_12.Text = productTypeOptions(i).t_itemProperty
                    t_price_2_12.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_2 = 13 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_2_13.Text = productTypeOptions(i).t_itemProperty
                    t_price_2_13.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_2 = 14 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_2_14.Text = productTypeOptions(i).t_itemProperty
                    t_price_2_14.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_2 = 15 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_2_15.Text = productTypeOptions(i).t_itemProperty
                    t_price_2_15.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_2 = 16 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_2_16.Text = productTypeOptions(i).t_itemProperty
                    t_price_2_16.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_2 = 17 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_2_17.Text = productTypeOptions(i).t_itemProperty
                    t_price_2_17.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_2 = 18 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_2_18.Text = productTypeOptions(i).t_itemProperty
                    t_price_2_18.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_2 = 19 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_2_19.Text = productTypeOptions(i).t_itemProperty
                    t_price_2_19.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_2 = 20 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_2_20.Text = productTypeOptions(i).t_itemProperty
                    t_price_2_20.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_2 = 21 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_2_21.Text = productTypeOptions(i).t_itemProperty
                    t_price_2_21.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_2 = 22 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_2_22.Text = productTypeOptions(i).t_itemProperty
                    t_price_2_22.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_2 = 23 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_2_23.Text = productTypeOptions(i).t_itemProperty
                    t_price_2_23.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_2 = 24 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_2_24.Text = productTypeOptions(i).t_itemProperty
                    t_price_2_24.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_2 = 25 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_2_25.Text = productTypeOptions(i).t_itemProperty
                    t_price_2_25.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_2 = 26 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_2_26.Text = productTypeOptions(i).t_itemProperty
                    t_price_2_26.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_2 = 27 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_2_27.Text = productTypeOptions(i).t_itemProperty
                    t_price_2_27.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_2 = 28 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_2_28.Text = productTypeOptions(i).t_itemProperty
                    t_price_2_28.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_2 = 29 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_2_29.Text = productTypeOptions(i).t_itemProperty
                    t_price_2_29.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_2 = 30 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_2_30.Text = productTypeOptions(i).t_itemProperty
                    ' Row 30 closes group 2. As in group 1, a thirty-first named option of this
                    ' group leaves every field unchanged.
                    t_price_2_30.Text = productTypeOptions(i).t_priceProperty
                End If
                ' This counter moves only for named options of group 2. Example: names "Red", ""
                ' and "Blue" in group 2 leave opt_counter_2 at 3 and fill rows 1 and 2.
                If productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    opt_counter_2 += 1
                End If
            ElseIf productTypeOptions(i).t_IDProperty = typeIDs(2) Then
                ' An option reaches this test only after failing the typeIDs(0) and typeIDs(1)
                ' comparisons. With exactly two types loaded, this read is the one that throws for
                ' an option belonging to neither type.
                If opt_counter_3 = 1 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_3_1.Text = productTypeOptions(i).t_itemProperty
                    t_price_3_1.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_3 = 2 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_3_2.Text = productTypeOptions(i).t_itemProperty
                    t_price_3_2.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_3 = 3 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_3_3.Text = productTypeOptions(i).t_itemProperty
                    t_price_3_3.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_3 = 4 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_3_4.Text = productTypeOptions(i).t_itemProperty
                    t_price_3_4.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_3 = 5 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_3_5.Text = productTypeOptions(i).t_itemProperty
                    t_price_3_5.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_3 = 6 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_3_6.Text = productTypeOptions(i).t_itemProperty
                    t_price_3_6.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_3 = 7 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_3_7.Text = productTypeOptions(i).t_itemProperty
                    t_price_3_7.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_3 = 8 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_3_8.Text = productTypeOptions(i).t_itemProperty
                    t_price_3_8.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_3 = 9 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_3_9.Text = productTypeOptions(i).t_itemProperty
                    t_price_3_9.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_3 = 10 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_3_10.Text = productTypeOptions(i).t_itemProperty
                    t_price_3_10.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_3 = 11 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_3_11.Text = productTypeOptions(i).t_itemProperty
                    t_price_3_11.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_3 = 12 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_3_12.Text = productTypeOptions(i).t_itemProperty
                    t_price_3_12.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_3 = 13 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_3_13.Text = productTypeOptions(i).t_itemProperty
                    t_price_3_13.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_3 = 14 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_3_14.Text = productTypeOptions(i).t_itemProperty
                    t_price_3_14.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_3 = 15 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_3_15.Text = productTypeOptions(i).t_itemProperty
                    t_price_3_15.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_3 = 16 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_3_16.Text = productTypeOptions(i).t_itemProperty
                    t_price_3_16.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_3 = 17 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_3_17.Text = productTypeOptions(i).t_itemProperty
                    t_price_3_17.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_3 = 18 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_3_18.Text = productTypeOptions(i).t_itemProperty
                    t_price_3_18.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_3 = 19 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_3_19.Text = productTypeOptions(i).t_itemProperty
                    t_price_3_19.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_3 = 20 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_3_20.Text = productTypeOptions(i).t_itemProperty
                    t_price_3_20.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_3 = 21 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_3_21.Text = productTypeOptions(i).t_itemProperty
                    t_price_3_21.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_3 = 22 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_3_22.Text = productTypeOptions(i).t_itemProperty
                    t_price_3_22.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_3 = 23 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_3_23.Text = productTypeOptions(i).t_itemProperty
                    t_price_3_23.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_3 = 24 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_3_24.Text = productTypeOptions(i).t_itemProperty
                    t_price_3_24.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_3 = 25 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_3_25.Text = productTypeOptions(i).t_itemProperty
                    t_price_3_25.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_3 = 26 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_3_26.Text = productTypeOptions(i).t_itemProperty
                    t_price_3_26.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_3 = 27 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_3_27.Text = productTypeOptions(i).t_itemProperty
                    t_price_3_27.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_3 = 28 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_3_28.Text = productTypeOptions(i).t_itemProperty
                    t_price_3_28.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_3 = 29 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_3_29.Text = productTypeOptions(i).t_itemProperty
                    t_price_3_29.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_3 = 30 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_3_30.Text = productTypeOptions(i).t_itemProperty
                    t_price_3_30.Text = productTypeOptions(i).t_priceProperty
                End If
                If productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    opt_counter_3 += 1
                End If
            ElseIf productTypeOptions(i).t_IDProperty = typeIDs(3) Then
                ' This is the last group test. With exactly three types loaded, an option matching
                ' none of them fails on this read. With four or more, a non-matching option falls
                ' past the End If and is dropped.
                If opt_counter_4 = 1 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_4_1.Text = productTypeOptions(i).t_itemProperty
                    t_price_4_1.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_4 = 2 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_4_2.Text = productTypeOptions(i).t_itemProperty
                    t_price_4_2.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_4 = 3 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_4_3.Text = productTypeOptions(i).t_itemProperty
                    t_price_4_3.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_4 = 4 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_4_4.Text = productTypeOptions(i).t_itemProperty
                    t_price_4_4.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_4 = 5 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_4_5.Text = productTypeOptions(i).t_itemProperty
                    t_price_4_5.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_4 = 6 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_4_6.Text = productTypeOptions(i).t_itemProperty
                    t_price_4_6.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_4 = 7 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_4_7.Text = productTypeOptions(i).t_itemProperty
                    t_price_4_7.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_4 = 8 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_4_8.Text = productTypeOptions(i).t_itemProperty
                    t_price_4_8.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_4 = 9 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_4_9.Text = productTypeOptions(i).t_itemProperty
                    t_price_4_9.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_4 = 10 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_4_10.Text = productTypeOptions(i).t_itemProperty
                    t_price_4_10.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_4 = 11 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_4_11.Text = productTypeOptions(i).t_itemProperty
                    t_price_4_11.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_4 = 12 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_4_12.Text = productTypeOptions(i).t_itemProperty
                    t_price_4_12.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_4 = 13 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_4_13.Text = productTypeOptions(i).t_itemProperty
                    t_price_4_13.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_4 = 14 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_4_14.Text = productTypeOptions(i).t_itemProperty
                    t_price_4_14.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_4 = 15 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_4_15.Text = productTypeOptions(i).t_itemProperty
                    t_price_4_15.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_4 = 16 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_4_16.Text = productTypeOptions(i).t_itemProperty
                    t_price_4_16.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_4 = 17 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_4_17.Text = productTypeOptions(i).t_itemProperty
                    t_price_4_17.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_4 = 18 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_4_18.Text = productTypeOptions(i).t_itemProperty
                    t_price_4_18.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_4 = 19 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_4_19.Text = productTypeOptions(i).t_itemProperty
                    t_price_4_19.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_4 = 20 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_4_20.Text = productTypeOptions(i).t_itemProperty
                    t_price_4_20.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_4 = 21 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_4_21.Text = productTypeOptions(i).t_itemProperty
                    t_price_4_21.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_4 = 22 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_4_22.Text = productTypeOptions(i).t_itemProperty
                    t_price_4_22.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_4 = 23 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_4_23.Text = productTypeOptions(i).t_itemProperty
                    t_price_4_23.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_4 = 24 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_4_24.Text = productTypeOptions(i).t_itemProperty
                    t_price_4_24.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_4 = 25 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_4_25.Text = productTypeOptions(i).t_itemProperty
                    t_price_4_25.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_4 = 26 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_4_26.Text = productTypeOptions(i).t_itemProperty
                    t_price_4_26.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_4 = 27 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_4_27.Text = productTypeOptions(i).t_itemProperty
                    t_price_4_27.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_4 = 28 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_4_28.Text = productTypeOptions(i).t_itemProperty
                    t_price_4_28.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_4 = 29 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_4_29.Text = productTypeOptions(i).t_itemProperty
                    t_price_4_29.Text = productTypeOptions(i).t_priceProperty
                ElseIf opt_counter_4 = 30 And productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    t_name_4_30.Text = productTypeOptions(i).t_itemProperty
                    t_price_4_30.Text = productTypeOptions(i).t_priceProperty
                End If
                ' The counters are locals and end with the method. Nothing keeps how many rows
                ' each group used; the next load starts every counter at 1 again after the full
                ' clear.
                If productTypeOptions(i).t_itemProperty.Trim() <> "" Then
                    opt_counter_4 += 1
                End If
            End If
        Next
        '-------------------------------------------------------------------populate options
    End Sub
    '------------------------------------------------------------------------------------
    '------------------------------------------------------------------------------------
    '------------------------------------------------------------------------------------

End Class
