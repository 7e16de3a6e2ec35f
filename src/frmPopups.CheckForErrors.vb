Imports System.Data.SqlClient
Imports System.ServiceModel
Imports System.IO.Path
Imports MetroFramework

Partial Public Class frmPopups
    Inherits MetroFramework.Forms.MetroForm


    ''' <summary>
    ''' Collects up to four groups of thirty name/price text box pairs into list1 through list4 and
    ''' validates the type, description and min/max choice of every group that has items. On any
    ''' validation failure it shows a MetroMessageBox and returns 2 before building any SQL;
    ''' otherwise it returns 1. Before returning 1 it hands SQL text to doAddProductStuff in a fixed
    ''' order: deletion of the product's old detail and type rows, then four type inserts, then one
    ''' batch per group that looks up its new type ID and inserts that group's items. list1 to list4
    ''' and productIDHere are class fields shared with the rest of the partial class.
    ''' </summary>
    Public Function checkForErrors() As Integer
        ' New lists are made on every call, so items from an earlier call never carry over. After
        ' the method returns, these fields still hold what this call collected, even when it
        ' returns 2 and nothing is written.
        list1 = New List(Of DTO.productSubOptions)
        list2 = New List(Of DTO.productSubOptions)
        list3 = New List(Of DTO.productSubOptions)
        list4 = New List(Of DTO.productSubOptions)

        ' Starts at 1, meaning success. Any validation failure below sets it to 2, so the caller
        ' only ever receives 1 or 2.
        Dim iError As Integer = 1
        ' A slot counts only when its name box holds non-whitespace text, because Trim runs before
        ' the comparison. A price typed with an empty name is ignored entirely, and a name of only
        ' spaces is treated as empty.
        If t_name_1_1.Text.Trim <> "" Then
            ' A new object per slot, so each list entry is independent and changing one later
            ' never touches another.
            Dim ab As New DTO.productSubOptions

            ' Doubling each apostrophe lets the name sit inside a single-quoted SQL literal when
            ' the detail inserts are built. For example, "Kid's Meal" is stored in the object as
            ' "Kid''s Meal", which the database reads as one apostrophe. The escaped form is what
            ' the object keeps.
            ab.t_itemProperty = t_name_1_1.Text.Trim.Replace("'", "''")
            ' An empty price box skips the assignment, and the item is still added below with
            ' whatever price the new object already held.
            If t_price_1_1.Text.Trim <> "" Then
                ' Any exception from this one assignment, for instance text the property cannot
                ' take, is caught and dropped. The slot is still added below with the price it had
                ' before, and the next slot is read normally.
                Try
                    ' The trimmed text is assigned straight to the property, so any conversion to
                    ' the property's type happens in this assignment, which is why it is the only
                    ' line inside the Try.
                    ab.t_priceProperty = t_price_1_1.Text.Trim
                Catch ex As Exception
                End Try
            End If
            ' Items are appended in slot order 1 to 30, so gaps collapse. With names in slots 1
            ' and 3 and slot 2 empty, list1 gets two entries, slot 1 then slot 3, and their detail
            ' rows are later inserted in that order.
            list1.Add(ab)
        End If
        ' Every later slot repeats the same read, escape and add steps with its own pair of boxes.
        ' Only the control names and, per group, the target list change.
        If t_name_1_2.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ' Escaping happens only at collection time. The SQL built further down concatenates
            ' t_itemProperty without escaping it again, so adding a second Replace anywhere would
            ' store doubled apostrophes.
            ab.t_itemProperty = t_name_1_2.Text.Trim.Replace("'", "''")
            If t_price_1_2.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_1_2.Text.Trim
                Catch ex As Exception
                End Try
            End If
            ' At this point list1 holds zero, one or two entries, depending on which of the first
            ' two name boxes were filled.
            list1.Add(ab)
        End If
        ' The suffix on each control pair is group then slot: t_name_1_3 and t_price_1_3 form slot
        ' 3 of group 1. A price box paired with the wrong name box would attach that price to the
        ' wrong item without any error.
        If t_name_1_3.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_1_3.Text.Trim.Replace("'", "''")
            If t_price_1_3.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_1_3.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list1.Add(ab)
        End If
        ' Duplicate names are not merged. Two slots both named "Cheese" give two list entries and
        ' later two detail rows under the same type.
        If t_name_1_4.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_1_4.Text.Trim.Replace("'", "''")
            If t_price_1_4.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_1_4.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list1.Add(ab)
        End If
        ' Surrounding spaces are removed before escaping, so "  Extra  " is stored as "Extra" and
        ' the database never sees the padding.
        If t_name_1_5.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_1_5.Text.Trim.Replace("'", "''")
            If t_price_1_5.Text.Trim <> "" Then
                ' Each Try covers one slot only, so a bad price in this slot does not stop slots 6
                ' to 30 from being read.
                Try
                    ab.t_priceProperty = t_price_1_5.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list1.Add(ab)
        End If
        ' The name check and the price check are separate: a slot with a name and no price is
        ' kept, but a slot with a price and no name is skipped.
        If t_name_1_6.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_1_6.Text.Trim.Replace("'", "''")
            If t_price_1_6.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_1_6.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list1.Add(ab)
        End If
        If t_name_1_7.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_1_7.Text.Trim.Replace("'", "''")
            If t_price_1_7.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_1_7.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list1.Add(ab)
        End If
        ' A price of "  3  " reaches the property as "3", because the same Trim used for the
        ' emptiness test is applied to the assigned text.
        If t_name_1_8.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_1_8.Text.Trim.Replace("'", "''")
            If t_price_1_8.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_1_8.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list1.Add(ab)
        End If
        If t_name_1_9.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_1_9.Text.Trim.Replace("'", "''")
            If t_price_1_9.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_1_9.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list1.Add(ab)
        End If
        ' The method has no loop, so adding an eleventh-style slot to a group means adding a
        ' name/price control pair and one more block like this one in the right group's run.
        If t_name_1_10.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_1_10.Text.Trim.Replace("'", "''")
            If t_price_1_10.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_1_10.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list1.Add(ab)
        End If
        If t_name_1_11.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_1_11.Text.Trim.Replace("'", "''")
            If t_price_1_11.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_1_11.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list1.Add(ab)
        End If
        ' Slot twelve follows the same pattern; the relative order of blocks in the source is what
        ' fixes the item order in list1.
        If t_name_1_12.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_1_12.Text.Trim.Replace("'", "''")
            If t_price_1_12.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_1_12.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list1.Add(ab)
        End If
        If t_name_1_13.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_1_13.Text.Trim.Replace("'", "''")
            If t_price_1_13.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_1_13.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list1.Add(ab)
        End If
        If t_name_1_14.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_1_14.Text.Trim.Replace("'", "''")
            If t_price_1_14.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_1_14.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list1.Add(ab)
        End If
        ' Slot fifteen of thirty; the group size of thirty is set only by how many blocks are
        ' written here, with no constant or check enforcing it.
        If t_name_1_15.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_1_15.Text.Trim.Replace("'", "''")
            If t_price_1_15.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_1_15.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list1.Add(ab)
        End If
        If t_name_1_16.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_1_16.Text.Trim.Replace("'", "''")
            If t_price_1_16.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_1_16.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list1.Add(ab)
        End If
        If t_name_1_17.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_1_17.Text.Trim.Replace("'", "''")
            If t_price_1_17.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_1_17.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list1.Add(ab)
        End If
        If t_name_1_18.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_1_18.Text.Trim.Replace("'", "''")
            If t_price_1_18.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_1_18.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list1.Add(ab)
        End If
        If t_name_1_19.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_1_19.Text.Trim.Replace("'", "''")
            If t_price_1_19.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_1_19.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list1.Add(ab)
        End If
        ' Reaching slot twenty; the list size still only reflects filled name boxes, never the
        ' slot number.
        If t_name_1_20.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_1_20.Text.Trim.Replace("'", "''")
            If t_price_1_20.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_1_20.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list1.Add(ab)
        End If
        If t_name_1_21.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_1_21.Text.Trim.Replace("'", "''")
            If t_price_1_21.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_1_21.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list1.Add(ab)
        End If
        If t_name_1_22.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_1_22.Text.Trim.Replace("'", "''")
            If t_price_1_22.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_1_22.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list1.Add(ab)
        End If
        If t_name_1_23.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_1_23.Text.Trim.Replace("'", "''")
            If t_price_1_23.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_1_23.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list1.Add(ab)
        End If
        If t_name_1_24.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_1_24.Text.Trim.Replace("'", "''")
            If t_price_1_24.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_1_24.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list1.Add(ab)
        End If
        ' The remaining slots of group 1 follow; none of them depend on any earlier slot's result.
        If t_name_1_25.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_1_25.Text.Trim.Replace("'", "''")
            If t_price_1_25.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_1_25.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list1.Add(ab)
        End If
        If t_name_1_26.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_1_26.Text.Trim.Replace("'", "''")
            If t_price_1_26.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_1_26.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list1.Add(ab)
        End If
        If t_name_1_27.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_1_27.Text.Trim.Replace("'", "''")
            If t_price_1_27.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_1_27.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list1.Add(ab)
        End If
        If t_name_1_28.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_1_28.Text.Trim.Replace("'", "''")
            If t_price_1_28.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_1_28.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list1.Add(ab)
        End If
        If t_name_1_29.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_1_29.Text.Trim.Replace("'", "''")
            If t_price_1_29.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_1_29.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list1.Add(ab)
        End If
        ' Last slot of group 1. With every name filled, list1 ends with 30 entries, the most any
        ' group can hold.
        If t_name_1_30.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_1_30.Text.Trim.Replace("'", "''")
            If t_price_1_30.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_1_30.Text.Trim
                Catch ex As Exception
                End Try
            End If
            ' list1 is now complete. Its Count alone decides below whether group 1's type fields
            ' must be filled in.
            list1.Add(ab)
        End If
        ' Group 2 starts. The same thirty-slot pattern fills list2, whose items later become the
        ' details of the second type record.
        If t_name_2_1.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_2_1.Text.Trim.Replace("'", "''")
            If t_price_2_1.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_2_1.Text.Trim
                Catch ex As Exception
                End Try
            End If
            ' list2 order follows slot order too, and that order becomes the order of insert
            ' statements in group 2's detail batch.
            list2.Add(ab)
        End If
        ' A slot in group 2 is read into list2 even when group 1 had no items; groups do not have
        ' to be filled from the first one onward.
        If t_name_2_2.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_2_2.Text.Trim.Replace("'", "''")
            If t_price_2_2.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_2_2.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list2.Add(ab)
        End If
        If t_name_2_3.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_2_3.Text.Trim.Replace("'", "''")
            If t_price_2_3.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_2_3.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list2.Add(ab)
        End If
        If t_name_2_4.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_2_4.Text.Trim.Replace("'", "''")
            If t_price_2_4.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_2_4.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list2.Add(ab)
        End If
        ' An apostrophe in a group 2 name is escaped here exactly as in group 1, so all four
        ' groups produce text in the same form.
        If t_name_2_5.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_2_5.Text.Trim.Replace("'", "''")
            If t_price_2_5.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_2_5.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list2.Add(ab)
        End If
        If t_name_2_6.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_2_6.Text.Trim.Replace("'", "''")
            If t_price_2_6.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_2_6.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list2.Add(ab)
        End If
        If t_name_2_7.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_2_7.Text.Trim.Replace("'", "''")
            If t_price_2_7.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_2_7.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list2.Add(ab)
        End If
        If t_name_2_8.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_2_8.Text.Trim.Replace("'", "''")
            If t_price_2_8.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_2_8.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list2.Add(ab)
        End If
        If t_name_2_9.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_2_9.Text.Trim.Replace("'", "''")
            If t_price_2_9.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_2_9.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list2.Add(ab)
        End If
        ' Group 2 slot ten; as in group 1, a price conversion failure is absorbed inside this
        ' slot's Try.
        If t_name_2_10.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_2_10.Text.Trim.Replace("'", "''")
            If t_price_2_10.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_2_10.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list2.Add(ab)
        End If
        If t_name_2_11.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_2_11.Text.Trim.Replace("'", "''")
            If t_price_2_11.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_2_11.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list2.Add(ab)
        End If
        If t_name_2_12.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_2_12.Text.Trim.Replace("'", "''")
            If t_price_2_12.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_2_12.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list2.Add(ab)
        End If
        If t_name_2_13.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_2_13.Text.Trim.Replace("'", "''")
            If t_price_2_13.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_2_13.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list2.Add(ab)
        End If
        If t_name_2_14.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_2_14.Text.Trim.Replace("'", "''")
            If t_price_2_14.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_2_14.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list2.Add(ab)
        End If
        ' Midway through group 2; blank slots anywhere in the run are simply skipped with no
        ' effect on the list.
        If t_name_2_15.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_2_15.Text.Trim.Replace("'", "''")
            If t_price_2_15.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_2_15.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list2.Add(ab)
        End If
        If t_name_2_16.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_2_16.Text.Trim.Replace("'", "''")
            If t_price_2_16.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_2_16.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list2.Add(ab)
        End If
        If t_name_2_17.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_2_17.Text.Trim.Replace("'", "''")
            If t_price_2_17.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_2_17.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list2.Add(ab)
        End If
        If t_name_2_18.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_2_18.Text.Trim.Replace("'", "''")
            If t_price_2_18.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_2_18.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list2.Add(ab)
        End If
        If t_name_2_19.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_2_19.Text.Trim.Replace("'", "''")
            If t_price_2_19.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_2_19.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list2.Add(ab)
        End If
        ' Group 2 slot twenty; names are not compared with those of other groups, so the same name
        ' may appear under several types.
        If t_name_2_20.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_2_20.Text.Trim.Replace("'", "''")
            If t_price_2_20.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_2_20.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list2.Add(ab)
        End If
        If t_name_2_21.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_2_21.Text.Trim.Replace("'", "''")
            If t_price_2_21.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_2_21.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list2.Add(ab)
        End If
        If t_name_2_22.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_2_22.Text.Trim.Replace("'", "''")
            If t_price_2_22.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_2_22.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list2.Add(ab)
        End If
        If t_name_2_23.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_2_23.Text.Trim.Replace("'", "''")
            If t_price_2_23.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_2_23.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list2.Add(ab)
        End If
        If t_name_2_24.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_2_24.Text.Trim.Replace("'", "''")
            If t_price_2_24.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_2_24.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list2.Add(ab)
        End If
        If t_name_2_25.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_2_25.Text.Trim.Replace("'", "''")
            If t_price_2_25.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_2_25.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list2.Add(ab)
        End If
        If t_name_2_26.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_2_26.Text.Trim.Replace("'", "''")
            If t_price_2_26.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_2_26.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list2.Add(ab)
        End If
        If t_name_2_27.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_2_27.Text.Trim.Replace("'", "''")
            If t_price_2_27.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_2_27.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list2.Add(ab)
        End If
        If t_name_2_28.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_2_28.Text.Trim.Replace("'", "''")
            If t_price_2_28.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_2_28.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list2.Add(ab)
        End If
        If t_name_2_29.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_2_29.Text.Trim.Replace("'", "''")
            If t_price_2_29.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_2_29.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list2.Add(ab)
        End If
        ' Last slot of group 2. list2 can hold from zero to 30 entries after this block.
        If t_name_2_30.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_2_30.Text.Trim.Replace("'", "''")
            If t_price_2_30.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_2_30.Text.Trim
                Catch ex As Exception
                End Try
            End If
            ' list2 is complete; group 2's type, description and min/max are validated only if
            ' this list is non-empty.
            list2.Add(ab)
        End If
        ' Group 3 fills list3, which is tied to t_type_3, t_typeLong_3, t_min_3 and t_max_3 in
        ' validation and to the third type record when inserting.
        If t_name_3_1.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_3_1.Text.Trim.Replace("'", "''")
            If t_price_3_1.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_3_1.Text.Trim
                Catch ex As Exception
                End Try
            End If
            ' Items enter list3 in slot order, the same ordering rule as the first two groups.
            list3.Add(ab)
        End If
        If t_name_3_2.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_3_2.Text.Trim.Replace("'", "''")
            If t_price_3_2.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_3_2.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list3.Add(ab)
        End If
        If t_name_3_3.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_3_3.Text.Trim.Replace("'", "''")
            If t_price_3_3.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_3_3.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list3.Add(ab)
        End If
        If t_name_3_4.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_3_4.Text.Trim.Replace("'", "''")
            If t_price_3_4.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_3_4.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list3.Add(ab)
        End If
        If t_name_3_5.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_3_5.Text.Trim.Replace("'", "''")
            If t_price_3_5.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_3_5.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list3.Add(ab)
        End If
        ' A group 3 slot with only spaces in its name box is skipped here, even if its price box
        ' has text.
        If t_name_3_6.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_3_6.Text.Trim.Replace("'", "''")
            If t_price_3_6.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_3_6.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list3.Add(ab)
        End If
        If t_name_3_7.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_3_7.Text.Trim.Replace("'", "''")
            If t_price_3_7.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_3_7.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list3.Add(ab)
        End If
        If t_name_3_8.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_3_8.Text.Trim.Replace("'", "''")
            If t_price_3_8.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_3_8.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list3.Add(ab)
        End If
        If t_name_3_9.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_3_9.Text.Trim.Replace("'", "''")
            If t_price_3_9.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_3_9.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list3.Add(ab)
        End If
        If t_name_3_10.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_3_10.Text.Trim.Replace("'", "''")
            If t_price_3_10.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_3_10.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list3.Add(ab)
        End If
        ' Group 3 slot eleven; each slot builds a fresh object, so entries never share a price or
        ' name.
        If t_name_3_11.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_3_11.Text.Trim.Replace("'", "''")
            If t_price_3_11.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_3_11.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list3.Add(ab)
        End If
        If t_name_3_12.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_3_12.Text.Trim.Replace("'", "''")
            If t_price_3_12.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_3_12.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list3.Add(ab)
        End If
        If t_name_3_13.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_3_13.Text.Trim.Replace("'", "''")
            If t_price_3_13.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_3_13.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list3.Add(ab)
        End If
        If t_name_3_14.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_3_14.Text.Trim.Replace("'", "''")
            If t_price_3_14.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_3_14.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list3.Add(ab)
        End If
        If t_name_3_15.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_3_15.Text.Trim.Replace("'", "''")
            If t_price_3_15.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_3_15.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list3.Add(ab)
        End If
        ' Midway through group 3; the blocks have no shared counter, so skipping or reordering a
        ' block changes only that slot.
        If t_name_3_16.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_3_16.Text.Trim.Replace("'", "''")
            If t_price_3_16.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_3_16.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list3.Add(ab)
        End If
        If t_name_3_17.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_3_17.Text.Trim.Replace("'", "''")
            If t_price_3_17.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_3_17.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list3.Add(ab)
        End If
        If t_name_3_18.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_3_18.Text.Trim.Replace("'", "''")
            If t_price_3_18.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_3_18.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list3.Add(ab)
        End If
        If t_name_3_19.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_3_19.Text.Trim.Replace("'", "''")
            If t_price_3_19.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_3_19.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list3.Add(ab)
        End If
        If t_name_3_20.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_3_20.Text.Trim.Replace("'", "''")
            If t_price_3_20.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_3_20.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list3.Add(ab)
        End If
        ' Group 3 slot twenty-one; prices in this group go through the same try-and-ignore
        ' assignment.
        If t_name_3_21.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_3_21.Text.Trim.Replace("'", "''")
            If t_price_3_21.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_3_21.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list3.Add(ab)
        End If
        If t_name_3_22.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_3_22.Text.Trim.Replace("'", "''")
            If t_price_3_22.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_3_22.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list3.Add(ab)
        End If
        If t_name_3_23.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_3_23.Text.Trim.Replace("'", "''")
            If t_price_3_23.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_3_23.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list3.Add(ab)
        End If
        If t_name_3_24.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_3_24.Text.Trim.Replace("'", "''")
            If t_price_3_24.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_3_24.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list3.Add(ab)
        End If
        If t_name_3_25.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_3_25.Text.Trim.Replace("'", "''")
            If t_price_3_25.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_3_25.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list3.Add(ab)
        End If
        ' The final slots of group 3 follow unchanged.
        If t_name_3_26.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_3_26.Text.Trim.Replace("'", "''")
            If t_price_3_26.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_3_26.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list3.Add(ab)
        End If
        If t_name_3_27.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_3_27.Text.Trim.Replace("'", "''")
            If t_price_3_27.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_3_27.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list3.Add(ab)
        End If
        If t_name_3_28.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_3_28.Text.Trim.Replace("'", "''")
            If t_price_3_28.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_3_28.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list3.Add(ab)
        End If
        If t_name_3_29.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_3_29.Text.Trim.Replace("'", "''")
            If t_price_3_29.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_3_29.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list3.Add(ab)
        End If
        ' Last slot of group 3. With all thirty filled, list3 holds 30 entries.
        If t_name_3_30.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_3_30.Text.Trim.Replace("'", "''")
            If t_price_3_30.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_3_30.Text.Trim
                Catch ex As Exception
                End Try
            End If
            ' list3 is complete; its Count decides whether group 3 is validated.
            list3.Add(ab)
        End If
        ' Group 4 fills list4. In the detail phase it is reached through the Else branch, meaning
        ' any loop index other than 0, 1 or 2.
        If t_name_4_1.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_4_1.Text.Trim.Replace("'", "''")
            If t_price_4_1.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_4_1.Text.Trim
                Catch ex As Exception
                End Try
            End If
            ' list4 keeps slot order as well, and these items end up under the fourth type record.
            list4.Add(ab)
        End If
        If t_name_4_2.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_4_2.Text.Trim.Replace("'", "''")
            If t_price_4_2.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_4_2.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list4.Add(ab)
        End If
        If t_name_4_3.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_4_3.Text.Trim.Replace("'", "''")
            If t_price_4_3.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_4_3.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list4.Add(ab)
        End If
        If t_name_4_4.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_4_4.Text.Trim.Replace("'", "''")
            If t_price_4_4.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_4_4.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list4.Add(ab)
        End If
        If t_name_4_5.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_4_5.Text.Trim.Replace("'", "''")
            If t_price_4_5.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_4_5.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list4.Add(ab)
        End If
        ' Group 4 slot six; an unconvertible price here is dropped the same way, and the slot is
        ' still listed.
        If t_name_4_6.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_4_6.Text.Trim.Replace("'", "''")
            If t_price_4_6.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_4_6.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list4.Add(ab)
        End If
        If t_name_4_7.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_4_7.Text.Trim.Replace("'", "''")
            If t_price_4_7.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_4_7.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list4.Add(ab)
        End If
        If t_name_4_8.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_4_8.Text.Trim.Replace("'", "''")
            If t_price_4_8.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_4_8.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list4.Add(ab)
        End If
        If t_name_4_9.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_4_9.Text.Trim.Replace("'", "''")
            If t_price_4_9.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_4_9.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list4.Add(ab)
        End If
        If t_name_4_10.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_4_10.Text.Trim.Replace("'", "''")
            If t_price_4_10.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_4_10.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list4.Add(ab)
        End If
        ' Group 4 slot eleven; the name is escaped before it is stored, ready for concatenation
        ' into the detail insert.
        If t_name_4_11.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_4_11.Text.Trim.Replace("'", "''")
            If t_price_4_11.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_4_11.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list4.Add(ab)
        End If
        If t_name_4_12.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_4_12.Text.Trim.Replace("'", "''")
            If t_price_4_12.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_4_12.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list4.Add(ab)
        End If
        If t_name_4_13.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_4_13.Text.Trim.Replace("'", "''")
            If t_price_4_13.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_4_13.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list4.Add(ab)
        End If
        If t_name_4_14.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_4_14.Text.Trim.Replace("'", "''")
            If t_price_4_14.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_4_14.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list4.Add(ab)
        End If
        If t_name_4_15.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_4_15.Text.Trim.Replace("'", "''")
            If t_price_4_15.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_4_15.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list4.Add(ab)
        End If
        ' Midway through group 4; collection still has no side effects outside the four lists.
        If t_name_4_16.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_4_16.Text.Trim.Replace("'", "''")
            If t_price_4_16.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_4_16.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list4.Add(ab)
        End If
        If t_name_4_17.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_4_17.Text.Trim.Replace("'", "''")
            If t_price_4_17.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_4_17.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list4.Add(ab)
        End If
        If t_name_4_18.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_4_18.Text.Trim.Replace("'", "''")
            If t_price_4_18.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_4_18.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list4.Add(ab)
        End If
        If t_name_4_19.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_4_19.Text.Trim.Replace("'", "''")
            If t_price_4_19.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_4_19.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list4.Add(ab)
        End If
        If t_name_4_20.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_4_20.Text.Trim.Replace("'", "''")
            If t_price_4_20.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_4_20.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list4.Add(ab)
        End If
        ' Group 4 slot twenty-one; duplicates within the group are kept as separate entries.
        If t_name_4_21.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_4_21.Text.Trim.Replace("'", "''")
            If t_price_4_21.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_4_21.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list4.Add(ab)
        End If
        If t_name_4_22.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_4_22.Text.Trim.Replace("'", "''")
            If t_price_4_22.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_4_22.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list4.Add(ab)
        End If
        If t_name_4_23.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_4_23.Text.Trim.Replace("'", "''")
            If t_price_4_23.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_4_23.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list4.Add(ab)
        End If
        If t_name_4_24.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_4_24.Text.Trim.Replace("'", "''")
            If t_price_4_24.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_4_24.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list4.Add(ab)
        End If
        If t_name_4_25.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_4_25.Text.Trim.Replace("'", "''")
            If t_price_4_25.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_4_25.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list4.Add(ab)
        End If
        ' The last few slots of group 4 follow the same steps.
        If t_name_4_26.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_4_26.Text.Trim.Replace("'", "''")
            If t_price_4_26.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_4_26.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list4.Add(ab)
        End If
        If t_name_4_27.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_4_27.Text.Trim.Replace("'", "''")
            If t_price_4_27.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_4_27.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list4.Add(ab)
        End If
        If t_name_4_28.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_4_28.Text.Trim.Replace("'", "''")
            If t_price_4_28.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_4_28.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list4.Add(ab)
        End If
        If t_name_4_29.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_4_29.Text.Trim.Replace("'", "''")
            If t_price_4_29.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_4_29.Text.Trim
                Catch ex As Exception
                End Try
            End If
            list4.Add(ab)
        End If
        ' Final slot of all four groups. Across the four lists at most 120 items can now be held.
        If t_name_4_30.Text.Trim <> "" Then
            Dim ab As New DTO.productSubOptions

            ab.t_itemProperty = t_name_4_30.Text.Trim.Replace("'", "''")
            If t_price_4_30.Text.Trim <> "" Then
                Try
                    ab.t_priceProperty = t_price_4_30.Text.Trim
                Catch ex As Exception
                End Try
            End If
            ' Collection is finished and nothing has been written yet. From here on the lists are
            ' only read.
            list4.Add(ab)
        End If

        ' A group with no items skips validation, so its type fields may stay blank without an
        ' error. A group with items needs a type, then a description, then a consistent min/max,
        ' checked in that order, and only the first failure in a group is reported.
        If list1.Count > 0 Then
            ' Whitespace-only text counts as empty here too, because of the Trim.
            If t_type_1.Text.Trim = "" Then
                ' The box offers OK and Cancel, but the result is not read, so both buttons have
                ' the same effect. Checking continues with the remaining groups after the box
                ' closes.
                MetroMessageBox.Show(Me, "Please enter Type 1", "Error ", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
                iError = 2
            ElseIf t_typeLong_1.Text.Trim = "" Then
                ' Reached only when the type is filled, so a group missing both fields shows just
                ' the "Type" message on this call.
                MetroMessageBox.Show(Me, "Please enter Type Description 1", "Error ", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
                iError = 2
            Else
                ' Min is later stored as the raw SelectedIndex, while max index 0, 1, 2 maps to 1,
                ' 2, 100. Min index 2 with max index 0 would store min 2 and max 1, which this
                ' rejects. Min index 2 with max index 1 gives 2 and 2 and passes, and min index 1
                ' with max index 0 gives 1 and 1 and passes.
                If t_min_1.SelectedIndex = 2 And t_max_1.SelectedIndex = 0 Then
                    ' The message lists the two max values the check accepts for this min,
                    ' matching the index map used further down.
                    MetroMessageBox.Show(Me, "Maximum for option 1 has to be 2 or 100 (not 1).", "Error ", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
                    iError = 2
                End If
            End If
        End If
        ' Group 2 is checked even when group 1 already failed, so one call can show up to four
        ' error boxes, one per failing group.
        If list2.Count > 0 Then
            If t_type_2.Text.Trim = "" Then
                MetroMessageBox.Show(Me, "Please enter Type 2", "Error ", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
                iError = 2
            ElseIf t_typeLong_2.Text.Trim = "" Then
                MetroMessageBox.Show(Me, "Please enter Type Description 2", "Error ", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
                iError = 2
            Else
                ' VB's And evaluates both operands; both are plain property reads here, so the
                ' result is the same as a short-circuit test.
                If t_min_2.SelectedIndex = 2 And t_max_2.SelectedIndex = 0 Then
                    MetroMessageBox.Show(Me, "Maximum for option 2 has to be 2 or 100 (not 1).", "Error ", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
                    iError = 2
                End If
            End If
        End If
        ' Same checks for group 3, tied to the third set of type controls.
        If list3.Count > 0 Then
            If t_type_3.Text.Trim = "" Then
                MetroMessageBox.Show(Me, "Please enter Type 3", "Error ", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
                iError = 2
            ElseIf t_typeLong_3.Text.Trim = "" Then
                MetroMessageBox.Show(Me, "Please enter Type Description 3", "Error ", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
                iError = 2
            Else
                ' The min/max test runs only after type and description for group 3 are both
                ' present.
                If t_min_3.SelectedIndex = 2 And t_max_3.SelectedIndex = 0 Then
                    MetroMessageBox.Show(Me, "Maximum for option 3 has to be 2 or 100 (not 1).", "Error ", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
                    iError = 2
                End If
            End If
        End If
        ' Same checks for group 4; its result also only ever sets iError to 2, never back to 1.
        If list4.Count > 0 Then
            If t_type_4.Text.Trim = "" Then
                MetroMessageBox.Show(Me, "Please enter Type 4", "Error ", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
                iError = 2
            ElseIf t_typeLong_4.Text.Trim = "" Then
                MetroMessageBox.Show(Me, "Please enter Type Description 4", "Error ", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
                iError = 2
            Else
                ' With this last check done, iError reflects all four groups.
                If t_min_4.SelectedIndex = 2 And t_max_4.SelectedIndex = 0 Then
                    MetroMessageBox.Show(Me, "Maximum for option 4 has to be 2 or 100 (not 1).", "Error ", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
                    iError = 2
                End If
            End If
        End If

        ' Any failure ends the method here, so this call sends nothing to doAddProductStuff and
        ' builds no SQL.
        If iError = 2 Then
            Return iError
        End If

        Dim sql As String = String.Empty
        ' Detail rows are removed before their parent type rows because the first statement finds
        ' them through the product's current type IDs. If the order were reversed, that subquery
        ' would find no types and the old detail rows would be left behind. productIDHere is
        ' concatenated into both statements as it stands.
        sql = "delete from productTypeDetails where t_productTypeID in (select ID from productTypes where t_productID = " & productIDHere & "); delete from productTypes where t_productID = " & productIDHere & ";"

        ' Four type records are built, one per group, whether or not the group has items. An empty
        ' group still produces a record with its type and description, which may be blank.
        Dim listUpType As New List(Of DTO.productOptions)
        Dim typeRec1 As New DTO.productOptions
        ' Type and description are escaped here the same way the item names were during
        ' collection.
        typeRec1.t_typeProperty = t_type_1.Text.Trim.Replace("'", "''")
        typeRec1.t_typeDescriptionProperty = t_typeLong_1.Text.Trim.Replace("'", "''")
        ' Min is stored as the selected index itself, with no mapping like the one applied to max.
        typeRec1.t_minProperty = t_min_1.SelectedIndex
        ' One variable serves all four groups. With no assignment here it starts at 0, so an index
        ' outside 0 to 2 for group 1 stores a max of 0.
        Dim typerecmax As Integer
        ' Index-to-value map for max: 0 gives 1, 1 gives 2, 2 gives 100. For example, t_max_1 at
        ' index 2 stores 100.
        If t_max_1.SelectedIndex = 0 Then
            typerecmax = 1
        ElseIf t_max_1.SelectedIndex = 1 Then
            typerecmax = 2
        ElseIf t_max_1.SelectedIndex = 2 Then
            typerecmax = 100
        End If
        typeRec1.t_maxProperty = typerecmax
        listUpType.Add(typeRec1)

        ' A new object is needed for each group; reusing the old one would put the same instance
        ' in the list four times with only group 4's values.
        typeRec1 = New DTO.productOptions
        typeRec1.t_typeProperty = t_type_2.Text.Trim.Replace("'", "''")
        typeRec1.t_typeDescriptionProperty = t_typeLong_2.Text.Trim.Replace("'", "''")
        typeRec1.t_minProperty = t_min_2.SelectedIndex
        ' Reset to 0 so group 1's max cannot carry into group 2 when t_max_2's index is outside 0
        ' to 2.
        typerecmax = 0
        If t_max_2.SelectedIndex = 0 Then
            typerecmax = 1
        ElseIf t_max_2.SelectedIndex = 1 Then
            typerecmax = 2
        ElseIf t_max_2.SelectedIndex = 2 Then
            typerecmax = 100
        End If
        typeRec1.t_maxProperty = typerecmax
        listUpType.Add(typeRec1)

        typeRec1 = New DTO.productOptions
        typeRec1.t_typeProperty = t_type_3.Text.Trim.Replace("'", "''")
        typeRec1.t_typeDescriptionProperty = t_typeLong_3.Text.Trim.Replace("'", "''")
        typeRec1.t_minProperty = t_min_3.SelectedIndex
        ' Same reset for group 3.
        typerecmax = 0
        If t_max_3.SelectedIndex = 0 Then
            typerecmax = 1
        ElseIf t_max_3.SelectedIndex = 1 Then
            typerecmax = 2
        ElseIf t_max_3.SelectedIndex = 2 Then
            typerecmax = 100
        End If
        typeRec1.t_maxProperty = typerecmax
        listUpType.Add(typeRec1)

        typeRec1 = New DTO.productOptions
        typeRec1.t_typeProperty = t_type_4.Text.Trim.Replace("'", "''")
        typeRec1.t_typeDescriptionProperty = t_typeLong_4.Text.Trim.Replace("'", "''")
        typeRec1.t_minProperty = t_min_4.SelectedIndex
        ' Same reset for group 4.
        typerecmax = 0
        If t_max_4.SelectedIndex = 0 Then
            typerecmax = 1
        ElseIf t_max_4.SelectedIndex = 1 Then
            typerecmax = 2
        ElseIf t_max_4.SelectedIndex = 2 Then
            typerecmax = 100
        End If
        typeRec1.t_maxProperty = typerecmax
        ' listUpType now holds exactly four records, and their positions 0 to 3 correspond to
        ' list1 through list4.
        listUpType.Add(typeRec1)

        ' One string accumulates all four type inserts, each ending in a semicolon and CRLF, so
        ' they are handed over together in a single call.
        Dim sTypes As String = String.Empty
        For j = 0 To listUpType.Count - 1
            ' Type and description are quoted and min/max are bare numbers. For product ID 7, type
            ' "Size", description "Pick one", min 1 and max 1, the line is: Insert into
            ' productTypes (t_productID, t_type, t_typeDesc, t_min, t_max) values (7, 'Size',
            ' 'Pick one', 1,1);
            sTypes = sTypes & "Insert into productTypes (t_productID, t_type, t_typeDesc, t_min, t_max) values (" & productIDHere & ", '" & listUpType(j).t_typeProperty & "', '" & listUpType(j).t_typeDescriptionProperty & "', " & listUpType(j).t_minProperty & "," & listUpType(j).t_maxProperty & "); " & vbCrLf
        Next


        ' Four records are always appended above, so this string is non-empty whenever execution
        ' gets here.
        If sTypes <> "" Then
            ' Order matters: the deletions go first, then the type inserts, so the per-group
            ' lookups below only see this product's newly inserted type rows and not the ones just
            ' removed.
            doAddProductStuff(sql)
            doAddProductStuff(sTypes)

            ' Index i is the group number minus one: 0 uses list1, 1 uses list2, 2 uses list3, and
            ' any other value uses list4.
            For i = 0 To listUpType.Count - 1
                ' sTypes is reused as a per-group batch, so it is emptied before each group's text
                ' is built.
                sTypes = ""
                ' Each batch declares its own @pTypeID because a T-SQL variable exists only inside
                ' the batch that declares it. The lookup matches product, type and description, so
                ' two groups with the same type and description resolve to the same row and both
                ' detail sets end up under it.
                sTypes = "DECLARE @pTypeID int; SET @pTypeID = (select top 1 ID from productTypes where t_productID = " & productIDHere & " and t_type = '" & listUpType(i).t_typeProperty & "' and t_typeDesc = '" & listUpType(i).t_typeDescriptionProperty & "')"
                ' A group with no items leaves the batch as only the DECLARE and SET, and that
                ' text is still passed on below.
                If i = 0 Then
                    For j = 0 To list1.Count - 1
                        ' The name was escaped during collection. t_subName is always empty and
                        ' t_show always 1. The price is concatenated without quotes, so its text
                        ' form must read as a value in SQL. For a name "Large" and price text "3",
                        ' the result is: insert into productTypeDetails (...) values (@pTypeID,
                        ' 'Large', '', 3, 1);
                        sTypes = sTypes & "insert into productTypeDetails (t_productTypeID,t_name,t_subName,t_price,t_show) values (@pTypeID, '" & list1(j).t_itemProperty & "', '', " & list1(j).t_priceProperty & ", 1);"
                    Next
                ElseIf i = 1 Then
                    For j = 0 To list2.Count - 1
                        ' Same insert shape for group 2, whose batch resolves @pTypeID against the
                        ' second type record.
                        sTypes = sTypes & "insert into productTypeDetails (t_productTypeID,t_name,t_subName,t_price,t_show) values (@pTypeID, '" & list2(j).t_itemProperty & "', '', " & list2(j).t_priceProperty & ", 1);"
                    Next
                ElseIf i = 2 Then
                    For j = 0 To list3.Count - 1
                        ' Same insert shape for group 3.
                        sTypes = sTypes & "insert into productTypeDetails (t_productTypeID,t_name,t_subName,t_price,t_show) values (@pTypeID, '" & list3(j).t_itemProperty & "', '', " & list3(j).t_priceProperty & ", 1);"
                    Next
                Else
                    ' Group 4 is handled by this Else, which listUpType's four entries only reach
                    ' at i = 3.
                    For j = 0 To list4.Count - 1
                        sTypes = sTypes & "insert into productTypeDetails (t_productTypeID,t_name,t_subName,t_price,t_show) values (@pTypeID, '" & list4(j).t_itemProperty & "', '', " & list4(j).t_priceProperty & ", 1);"
                    Next
                End If
                ' One call per group, four in all, each made after the type inserts were handed
                ' over.
                doAddProductStuff(sTypes)
            Next
        End If


        ' Execution only reaches here after all four groups passed validation, so iError is still
        ' 1.
        Return iError

    End Function

End Class
