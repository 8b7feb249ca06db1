''' <summary>
''' Tests the Food Composition page. Choosing a group lists its foods and counts them in the group
''' box title, and choosing a food lists its nutrients by category. The quick search refills the
''' list by name once its timer has run, across all groups and down to an empty list.
''' </summary>
Public Class FoodCompositionTests

    <Fact>
    Public Sub ChoosingAGroupListsItsFoodsAndCountsThem()
        Ui.Run(Sub()
                   Ui.StartTrial()
                   Ui.Choose("Nutrition", "Food Composition")

                   ' SelectedValue picks the group by its code. The box title then carries the
                   ' item count inside "( n)" with a space before the digit, as asserted here for
                   ' 4 and below for 1 and 0.
                   Ui.Forms.sn_main.cb_fd_group.SelectedValue = "0900"

                   With Ui.Forms.sn_main
                       Assert.Equal(New String() {"Apples, raw, with skin", "Bananas, raw", "Oranges, raw, all commercial varieties", "Strawberries, raw"},
                                    .lb_food_item.Items.Cast(Of Object).Select(Function(item) .lb_food_item.GetItemText(item)))
                       Assert.Equal("Food Item Selection ( 4)", .gb_item_list.Text)
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub ChoosingAFoodShowsItsNutrientsInOneGroupARun()
        Ui.Run(Sub()
                   ChooseFruits()

                   Ui.Forms.sn_main.lb_food_item.SelectedValue = "09040"

                   With Ui.Forms.sn_main.lv_nutri_details
                       ' Each row joins the group header, the nutrient name and the amount with
                       ' its unit from the second column. Proximates rows come before Minerals
                       ' rows.
                       Assert.Equal(New String() {"Proximates|Water|74.91 g", "Proximates|Energy|89 kcal", "Proximates|Protein|1.09 g",
                                                  "Proximates|Total lipid (fat)|0.33 g", "Proximates|Carbohydrate, by difference|22.84 g",
                                                  "Minerals|Calcium, Ca|5 mg", "Minerals|Iron, Fe|0.26 mg", "Minerals|Sodium, Na|1 mg"},
                                    .Items.Cast(Of ListViewItem).Select(Function(item) item.Group.Header & "|" & item.Text & "|" & item.SubItems(1).Text))
                       ' Two distinct groups across eight rows means each category is a single
                       ' ListViewGroup, not a new group per row.
                       Assert.Equal(2, .Items.Cast(Of ListViewItem).Select(Function(item) item.Group).Distinct().Count())
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub QuickSearchRefillsTheListByNameAcrossGroupsWhenTheTimerTicks()
        Ui.Run(Sub()
                   ChooseFruits()

                   Type(Ui.Forms.sn_main.txt_quick_search, "cheese")
                   ' Typing starts tmr_sn rather than searching at once. The list changes only
                   ' after the timer has ticked and disabled itself.
                   Assert.True(Ui.Forms.sn_main.tmr_sn.Enabled)
                   Ui.WaitFor(Function() Not Ui.Forms.sn_main.tmr_sn.Enabled)

                   With Ui.Forms.sn_main
                       ' "Cheese, cheddar" lies outside the group chosen before, which shows that
                       ' the search ignores the selected group.
                       Assert.Equal(New String() {"Cheese, cheddar"}, .lb_food_item.Items.Cast(Of Object).Select(Function(item) .lb_food_item.GetItemText(item)))
                       Assert.Equal("Food Item Selection ( 1)", .gb_item_list.Text)
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub AQuickSearchThatMatchesNothingEmptiesTheListAndTheNutrients()
        Ui.Run(Sub()
                   ChooseFruits()
                   Ui.Forms.sn_main.lb_food_item.SelectedValue = "09040"

                   Type(Ui.Forms.sn_main.txt_quick_search, "zzz")
                   Ui.WaitFor(Function() Not Ui.Forms.sn_main.tmr_sn.Enabled)

                   With Ui.Forms.sn_main
                       Assert.Empty(.lb_food_item.Items)
                       Assert.Equal("Food Item Selection ( 0)", .gb_item_list.Text)
                       ' A search with no match also clears the nutrients of the food selected
                       ' before it.
                       Assert.Empty(.lv_nutri_details.Items)
                   End With
               End Sub)
    End Sub

    Private Shared Sub ChooseFruits()
        Ui.StartTrial()
        Ui.Choose("Nutrition", "Food Composition")
        Ui.Forms.sn_main.cb_fd_group.SelectedValue = "0900"
    End Sub

    ''' <summary>
    ''' Types the text as keys would: each character raises KeyPress, then reaches Text.
    ''' </summary>
    Private Shared Sub Type(ByVal box As TextBox, ByVal text As String)
        ' OnKeyPress is protected, so it is reached by reflection. Invoking it raises KeyPress on
        ' the box as a real key would, and AppendText then changes Text, in that order for each
        ' character.
        Dim onKeyPress As MethodInfo = GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance)
        For Each character As Char In text
            onKeyPress.Invoke(box, New Object() {New KeyPressEventArgs(character)})
            box.AppendText(character)
        Next
    End Sub
End Class
