' Drives three features of the main form: built-in HTML tip pages shown in a WebBrowser, exercise
' animations opened from link labels, and a food-composition browser. HTML pages are loaded by
' first blanking the browser and then assigning a resource string to DocumentText, with loops that
' pump messages until each step has taken effect. Every link label handler passes a resource key,
' a caption and a "Y"/"N" flag to p_show_animation. Food data flows from the group combo box
' through ta_food_des into the item list, and from the selected item through ta_nutri_details into
' the grouped nutrient ListView. Keystrokes in the quick search box restart tmr_sn, and its tick
' runs the name search while c_QuickFinding is set.
Imports System
Imports System.IO
Imports System.Reflection
Imports System.Drawing.Imaging
Imports System.Drawing
Imports System.Runtime.InteropServices
Imports System.Windows
Imports System.Data.SqlClient
Partial Public Class sn_main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows one built-in HTML page in the given browser, chosen by caption. as_page_name must
    ''' equal one of the literal captions below. Any other name leaves the browser on about:blank.
    ''' The call does not return until the new text is in place, so callers can rely on the page
    ''' being loaded afterwards.
    ''' </summary>
    Private Sub p_load_html(ByVal awb_browswer As Windows.Forms.WebBrowser, ByVal as_page_name As String)
        ' Navigating to about:blank first gives the control a loaded document, so the DocumentText
        ' assignment below lands on a ready browser.
        awb_browswer.Url = New System.Uri("about:blank")
        ' Navigation finishes asynchronously on the UI thread, so ReadyState only advances while
        ' messages are pumped. DoEvents also lets other form events, such as clicks, run inside
        ' this wait.
        While awb_browswer.ReadyState <> WebBrowserReadyState.Complete
            Application.DoEvents()
        End While
        ' Each branch pairs a caption with one resource string. The caption and the resource name
        ' do not always match, for example "Fat Loss" loads Fat_Reduction_Meal_Plan and "Endurance
        ' Products" loads Endurance.
        If as_page_name = "Stretch Tips" Then
            awb_browswer.DocumentText = My.Resources.Stretch_Tips
            ' DocumentText is applied asynchronously, so this waits until reading it back returns
            ' the same text that was assigned.
            While awb_browswer.DocumentText <> My.Resources.Stretch_Tips
                Application.DoEvents()
            End While
        ElseIf as_page_name = "Nutritional Tips" Then
            awb_browswer.DocumentText = My.Resources.Nutritional_Tips
            While awb_browswer.DocumentText <> My.Resources.Nutritional_Tips
                Application.DoEvents()
            End While
        ElseIf as_page_name = "Cooking Tips" Then
            awb_browswer.DocumentText = My.Resources.Cooking_Tips
            While awb_browswer.DocumentText <> My.Resources.Cooking_Tips
                Application.DoEvents()
            End While
        ElseIf as_page_name = "Fat Loss" Then
            ' Caption "Fat Loss" is deliberately mapped to the meal-plan resource, not to a
            ' resource of the same name.
            awb_browswer.DocumentText = My.Resources.Fat_Reduction_Meal_Plan
            While awb_browswer.DocumentText <> My.Resources.Fat_Reduction_Meal_Plan
                Application.DoEvents()
            End While
        ElseIf as_page_name = "Lean Muscle" Then
            awb_browswer.DocumentText = My.Resources.Lean_Muscle_Meal_Plan
            While awb_browswer.DocumentText <> My.Resources.Lean_Muscle_Meal_Plan
                Application.DoEvents()
            End While
        ElseIf as_page_name = "Shopping List" Then
            awb_browswer.DocumentText = My.Resources.Shopping_List
            While awb_browswer.DocumentText <> My.Resources.Shopping_List
                Application.DoEvents()
            End While
        ElseIf as_page_name = "Body Tone" Then
            awb_browswer.DocumentText = My.Resources.Body_Tone
            While awb_browswer.DocumentText <> My.Resources.Body_Tone
                Application.DoEvents()
            End While
        ElseIf as_page_name = "Endurance Products" Then
            awb_browswer.DocumentText = My.Resources.Endurance
            While awb_browswer.DocumentText <> My.Resources.Endurance
                Application.DoEvents()
            End While
        ElseIf as_page_name = "Functional Foods" Then
            awb_browswer.DocumentText = My.Resources.Functional_Foods
            While awb_browswer.DocumentText <> My.Resources.Functional_Foods
                Application.DoEvents()
            End While
        ElseIf as_page_name = "Healthy Body" Then
            awb_browswer.DocumentText = My.Resources.Healthy_Body
            While awb_browswer.DocumentText <> My.Resources.Healthy_Body
                Application.DoEvents()
            End While
        ElseIf as_page_name = "High Protein Powders" Then
            awb_browswer.DocumentText = My.Resources.High_Protein_Powders
            While awb_browswer.DocumentText <> My.Resources.High_Protein_Powders
                Application.DoEvents()
            End While
        ElseIf as_page_name = "Joint Products" Then
            awb_browswer.DocumentText = My.Resources.Joint_Products
            While awb_browswer.DocumentText <> My.Resources.Joint_Products
                Application.DoEvents()
            End While
        ElseIf as_page_name = "Muscle Up" Then
            awb_browswer.DocumentText = My.Resources.Muscle_Up
            While awb_browswer.DocumentText <> My.Resources.Muscle_Up
                Application.DoEvents()
            End While
        ElseIf as_page_name = "Non Soy Products" Then
            ' "Non Soy Products" maps to the shorter resource name Non_Soy.
            awb_browswer.DocumentText = My.Resources.Non_Soy
            While awb_browswer.DocumentText <> My.Resources.Non_Soy
                Application.DoEvents()
            End While
        ElseIf as_page_name = "Protein & Carb Blend" Then
            ' The "&" in the caption is part of the match, so the caller must pass exactly
            ' "Protein & Carb Blend".
            awb_browswer.DocumentText = My.Resources.Protein_Carbohydrate_Blends
            While awb_browswer.DocumentText <> My.Resources.Protein_Carbohydrate_Blends
                Application.DoEvents()
            End While
        ElseIf as_page_name = "Sports Products" Then
            awb_browswer.DocumentText = My.Resources.Sports_Products
            While awb_browswer.DocumentText <> My.Resources.Sports_Products
                Application.DoEvents()
            End While
        ElseIf as_page_name = "Tri Action Protein" Then
            awb_browswer.DocumentText = My.Resources.Tri_Action_Protein
            While awb_browswer.DocumentText <> My.Resources.Tri_Action_Protein
                Application.DoEvents()
            End While
        ElseIf as_page_name = "Vegetable Proteins Soy" Then
            awb_browswer.DocumentText = My.Resources.Vegetable_Proteins_Soy
            While awb_browswer.DocumentText <> My.Resources.Vegetable_Proteins_Soy
                Application.DoEvents()
            End While

        End If
    End Sub
    ''' <summary>
    ''' Loads an embedded GIF into animatedImage. The manifest name is built as "ExerciseTraining."
    ''' + picname + ".gif", so "Cross_Trainer" reads ExerciseTraining.Cross_Trainer.gif. A picname
    ''' with no matching embedded resource gives Nothing as the stream, and Bitmap.FromStream then
    ''' fails.
    ''' </summary>
    Private Sub init_pic(ByVal picname As String)
        Dim streaminfo As Stream
        streaminfo = System.Reflection.Assembly.GetExecutingAssembly.GetManifestResourceStream("ExerciseTraining." & picname & ".gif")
        ' The stream is left open, which GDI+ needs while the bitmap, especially an animated one,
        ' is still being drawn.
        animatedImage = Bitmap.FromStream(streaminfo)
    End Sub
    ''' <summary>
    ''' Each link label handler below forwards three values to p_show_animation: an underscored key,
    ''' a caption, and a "Y" or "N" flag. The caption often differs from the key, for example
    ''' Knee_Hug is paired with "Back Knee Hug".
    ''' </summary>
    Private Sub ll_cardio_1_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_cardio_1_a.LinkClicked
        p_show_animation("Cross_Trainer", "Cross Trainer", "N")
    End Sub
    Private Sub ll_cardio_2_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_cardio_2_a.LinkClicked
        p_show_animation("Cycle", "Cycle", "N")
    End Sub
    Private Sub ll_cardio_3_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_cardio_3_a.LinkClicked
        p_show_animation("Grinder_Kneeling", "Grinder Kneeling", "N")
    End Sub
    Private Sub ll_cardio_3_b_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_cardio_3_b.LinkClicked
        p_show_animation("Grinder_Standing", "Grinder Standing", "N")
    End Sub
    Private Sub ll_cardio_4_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_cardio_4_a.LinkClicked
        ' Rower is the only cardio entry that passes "Y" as the third argument.
        p_show_animation("Rower", "Rower", "Y")
    End Sub
    ''' <summary>
    ''' The handler and control names are spelled ll_cardion_5_a. The Handles clause must keep
    ''' naming the control exactly as it is declared, or the link stops responding.
    ''' </summary>
    Private Sub ll_cardion_5_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_cardion_5_a.LinkClicked
        p_show_animation("Stepper", "Stepper", "N")
    End Sub
    Private Sub ll_cardion_6_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_cardion_6_a.LinkClicked
        p_show_animation("Treadmill", "Treadmill", "N")
    End Sub

    ''' <summary>
    ''' Abdominal links. Every one passes "Y" except Hands_Over_Head.
    ''' </summary>
    Private Sub ll_abdominals_1_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_1_a.LinkClicked
        p_show_animation("Ankle_Grab", "Ankle Grab", "Y")
    End Sub

    Private Sub ll_abdominals_2_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_2_a.LinkClicked
        p_show_animation("Hands_Over_Head", "Hands Over Head", "N")
    End Sub

    Private Sub ll_abdominals_3_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_3_a.LinkClicked
        ' The key has no parentheses, while the caption carries "(Back)". Keys and captions are
        ' matched only by being written side by side here.
        p_show_animation("Swiss_Ball_Back", "Swiss Ball (Back)", "Y")
    End Sub

    Private Sub ll_abdominals_4_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_4_a.LinkClicked
        p_show_animation("Swiss_Ball_Side", "Swiss Ball (Side)", "Y")
    End Sub

    Private Sub ll_abdominals_5_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_5_a.LinkClicked
        p_show_animation("Upper_Torso", "Upper Torso", "Y")
    End Sub

    ''' <summary>
    ''' Back links. The key Knee_Hug gets the caption "Back Knee Hug", so the caption cannot be
    ''' derived from the key.
    ''' </summary>
    Private Sub ll_back_1_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_back_1_a.LinkClicked
        p_show_animation("Knee_Hug", "Back Knee Hug", "Y")
    End Sub

    Private Sub ll_back_2_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_back_2_a.LinkClicked
        p_show_animation("Lower_Back", "Lower Back Stretch", "Y")
    End Sub

    Private Sub ll_back_3_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_back_3_a.LinkClicked
        p_show_animation("Upper_Back_Basket_Stretch", "Upper Back Basket Stretch", "N")
    End Sub

    Private Sub ll_back_4_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_back_4_a.LinkClicked
        p_show_animation("Cat_Stretch", "Upper Back Cat Stretch", "Y")
    End Sub

    Private Sub ll_biceps_1_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_biceps_1_a.LinkClicked
        p_show_animation("Bicep_Stretch", "Biceps Stretch", "N")
    End Sub

    Private Sub ll_biceps_2_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_biceps_2_a.LinkClicked
        p_show_animation("Hands_Against_Wall", "Hand Against Wall", "N")
    End Sub

    Private Sub ll_biceps_3_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_biceps_3_a.LinkClicked
        p_show_animation("Rear_Bicep", "Rear Bicep Stretch", "N")
    End Sub

    Private Sub ll_calves_1_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_calves_1_a.LinkClicked
        ' Calf links all pass "N". The captions add hyphens that the keys write as underscores.
        p_show_animation("Heel_To_Floor", "Heel-to-Floor Calf Stretch", "N")
    End Sub

    Private Sub ll_calves_2_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_calves_2_a.LinkClicked
        p_show_animation("Short_Calf", "Short Calf Stretch", "N")
    End Sub

    Private Sub ll_calves_3_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_calves_3_a.LinkClicked
        p_show_animation("Standing_Tall", "Standing Tall Stretch", "N")
    End Sub

    Private Sub ll_chest_1_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_chest_1_a.LinkClicked
        p_show_animation("Chest", "Chest Stretch", "N")
    End Sub

    Private Sub ll_chest_2_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_chest_2_a.LinkClicked
        p_show_animation("Clasped_Hand", "Clasped Hand Chest Stretch", "N")
    End Sub

    Private Sub ll_chest_3_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_chest_3_a.LinkClicked
        p_show_animation("Standing_Door_Stretch", "Standing Door Stretch", "N")
    End Sub

    Private Sub ll_glutes_1_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_glutes_1_a.LinkClicked
        p_show_animation("Adductor_Stretch", "Adductor Stretch", "N")
    End Sub

    Private Sub ll_glutes_2_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_glutes_2_a.LinkClicked
        p_show_animation("Glutes", "Glutes Stretch", "Y")
    End Sub

    Private Sub ll_glutes_3_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_glutes_3_a.LinkClicked
        p_show_animation("Groin", "Groin Stretch", "Y")
    End Sub

    Private Sub ll_glutes_4_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_glutes_4_a.LinkClicked
        ' The key is singular (Hip_Flexor) while the caption is plural (Hip Flexors).
        p_show_animation("Hip_Flexor", "Hip Flexors", "Y")
    End Sub


    Private Sub ll_glutes_5_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_glutes_5_a.LinkClicked
        p_show_animation("Piriformis", "Piriformis", "Y")
    End Sub

    Private Sub ll_glutes_6_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_glutes_6_a.LinkClicked
        p_show_animation("Single_Hip_Rotation", "Single Hip Rotation", "Y")
    End Sub

    Private Sub ll_hamstrings_1_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_hamstrings_1_a.LinkClicked
        p_show_animation("Lying_Hamstrings", "Lying Hamstrings Stretch", "Y")
    End Sub

    Private Sub ll_hamstrings_2_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_hamstrings_2_a.LinkClicked
        p_show_animation("Seated_Hamstrings", "Seated Hamstrings Stretch", "Y")
    End Sub

    Private Sub ll_hamstrings_3_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_hamstrings_3_a.LinkClicked
        p_show_animation("Standing_Hamstring", "Standing Hamstring Stretch", "N")
    End Sub

    Private Sub ll_neck_1_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_neck_1_a.LinkClicked
        p_show_animation("Chin_To_Chest", "Chin-to-Chest Neck Stretch", "N")
    End Sub

    Private Sub ll_neck_2_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_neck_2_a.LinkClicked
        p_show_animation("Ear_To_Shoulder", "Ear-to-Shoulder Neck Stretch", "N")
    End Sub

    Private Sub ll_neck_3_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_neck_3_a.LinkClicked
        p_show_animation("Neck_Stretch", "Neck Stretch", "Y")
    End Sub

    ''' <summary>
    ''' Quadriceps links: the kneeling and lying variants pass "Y", the standing one "N".
    ''' </summary>
    Private Sub ll_quadriceps_1_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_quadriceps_1_a.LinkClicked
        p_show_animation("Kneeling_Quads", "Kneeling Quadriceps Stretch", "Y")
    End Sub

    Private Sub ll_quadriceps_2_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_quadriceps_2_a.LinkClicked
        p_show_animation("Lying_Quads", "Lying Quadriceps Stretch", "Y")
    End Sub

    Private Sub ll_quadriceps_3_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_quadriceps_3_a.LinkClicked
        p_show_animation("Standing_Quads", "Standing Quadriceps Stretch", "N")
    End Sub

    Private Sub ll_shoulders_1_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_1_a.LinkClicked
        p_show_animation("External_Rotator", "External Rotator", "N")
    End Sub

    Private Sub ll_shoulders_2_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_2_a.LinkClicked
        p_show_animation("Shoulder_Rotation", "Shoulder Rotation", "N")
    End Sub

    Private Sub ll_shoulders_3_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_3_a.LinkClicked
        p_show_animation("Standing_Shoulder", "Straight Arm Shoulder Stretch", "N")
    End Sub

    Private Sub ll_triceps_1_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_triceps_1_a.LinkClicked
        p_show_animation("Tricep_Overhead_Stretch", "Tricep Overhead Stretch", "N")
    End Sub

    Private Sub ll_triceps_2_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_triceps_2_a.LinkClicked
        ' The caption contains a slash, "Tricep Rope / Towel Stretch", which the key
        ' Tricep_Rope_Stretch omits.
        p_show_animation("Tricep_Rope_Stretch", "Tricep Rope / Towel Stretch", "N")
    End Sub

    Private Sub ll_triceps_3_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_triceps_3_a.LinkClicked
        p_show_animation("Tricep_Stretch", "Tricep Stretch", "N")
    End Sub

    Private Sub ll_trunk_1_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_trunk_1_a.LinkClicked
        ' The key Trunk_Bend is shown under the caption "Lat / Lower Back".
        p_show_animation("Trunk_Bend", "Lat / Lower Back", "Y")
    End Sub

    Private Sub ll_trunk_2_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_trunk_2_a.LinkClicked
        p_show_animation("Seated_Twist", "Seated Side Twist", "N")
    End Sub

    Private Sub ll_trunk_3_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_trunk_3_a.LinkClicked
        p_show_animation("Side_Bends", "Side Bends", "N")
    End Sub

    ''' <summary>
    ''' Wrist and ankle links. Only the ankle entry passes "Y".
    ''' </summary>
    Private Sub ll_wrists_ankles_1_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_wrists_ankles_1_a.LinkClicked
        p_show_animation("Ankle", "Ankle Stretch", "Y")
    End Sub

    Private Sub ll_wrists_ankles_2_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_wrists_ankles_2_a.LinkClicked
        p_show_animation("Arms_And_Wrist", "Wrists and Arms", "N")
    End Sub

    Private Sub ll_wrists_ankles_3_a_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_wrists_ankles_3_a.LinkClicked
        p_show_animation("Wrist", "Wrist Stretch", "N")
    End Sub
    ''' <summary>
    ''' Reloads FOOD_DES with the foods of the group selected in cb_fd_group, then relabels the
    ''' group box with the list box's item count. Str puts a leading space before non-negative
    ''' numbers, so 42 items gives "Food Item Selection ( 42)".
    ''' </summary>
    Public Sub p_update_item_list()
        Me.ta_food_des.Fill(Me.Ds_food_desc.FOOD_DES, cb_fd_group.SelectedValue)
        Me.gb_item_list.Text = "Food Item Selection (" & Str(lb_food_item.Items.Count) & ")"
    End Sub

    ''' <summary>
    ''' Rebuilds the nutrient ListView for the food selected in lb_food_item. Rows are refilled from
    ''' ta_nutri_details, and a new ListViewGroup starts whenever GRP_CODE differs from the previous
    ''' row's. The rows must arrive sorted by GRP_CODE. With codes A, B, A, a second group headed by
    ''' A's description would appear.
    ''' </summary>
    Public Sub p_update_nutri_list()

        ta_nutri_details.Fill(Ds_nutri_details.DataTable_FoodNutriDetails, lb_food_item.SelectedValue)
        ' Only the items are cleared. The Groups collection is left as it is.
        lv_nutri_details.Items.Clear()
        lv_nutri_details.GridLines = True
        Dim lrow As ds_nutri_details.DataTable_FoodNutriDetailsRow
        ' Starts as an unnamed group. The first row's code differs from the empty
        ' c_CurrentGroupId, so lvGroup is replaced before any item uses it.
        Dim lvGroup As New ListViewGroup
        Dim lvItem As ListViewItem
        For Each lrow In Ds_nutri_details.DataTable_FoodNutriDetails.Rows
            ' c_CurrentGroupId remembers the code of the group currently being filled, across loop
            ' iterations.
            If lrow.GRP_CODE <> c_CurrentGroupId Then
                c_CurrentGroupId = lrow.GRP_CODE
                lvGroup = New ListViewGroup(lrow.GRP_MST_DESC)
                Me.lv_nutri_details.Groups.Add(lvGroup)

            End If
            lvItem = New ListViewItem(lrow.NutrDesc, lvGroup)
            ' The second column joins value and unit with one space, so Nutr_Val 12.5 with Units
            ' "g" shows "12.5 g".
            lvItem.SubItems.Add(lrow.Nutr_Val & " " & lrow.Units)
            Me.lv_nutri_details.Items.Add(lvItem)
        Next
        ' Columns are first sized to their content.
        Me.lv_nutri_details.AutoResizeColumns(ColumnHeaderAutoResizeStyle.ColumnContent)
        ' With no items, content sizing would collapse the columns, so they are sized to their
        ' headers instead.
        If lv_nutri_details.Items.Count > 0 Then
        Else
            Me.lv_nutri_details.AutoResizeColumns(ColumnHeaderAutoResizeStyle.HeaderSize)
        End If

        ' Resetting the code makes the next call open a fresh group for its first row, even when
        ' that row's code equals the last one seen here.
        c_CurrentGroupId = ""
    End Sub

    ''' <summary>
    ''' Replaces FOOD_DES with foods matched by the quick search text through FillBy. It then
    ''' refreshes the nutrient view for whatever item is now selected, and updates the count caption
    ''' the same way p_update_item_list does.
    ''' </summary>
    Public Sub p_update_item_list_by_name()
        Me.ta_food_des.FillBy(Me.Ds_food_desc.FOOD_DES, txt_quick_search.Text)
        p_update_nutri_list()
        Me.gb_item_list.Text = "Food Item Selection (" & Str(lb_food_item.Items.Count) & ")"

    End Sub

    ''' <summary>
    ''' Changing group clears the quick search first. Setting Text in code raises no KeyPress, so
    ''' the debounce timer is not restarted by it. The item list is then refilled before the
    ''' nutrient list, so the nutrients follow the new selection.
    ''' </summary>
    Private Sub cb_fd_group_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_fd_group.SelectedIndexChanged
        txt_quick_search.Text = ""
        p_update_item_list()
        p_update_nutri_list()
    End Sub

    ''' <summary>
    ''' Each selection change queries the database again for that food's nutrients.
    ''' </summary>
    Private Sub lb_food_item_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_food_item.SelectedIndexChanged
        p_update_nutri_list()
    End Sub

    ''' <summary>
    ''' Debounces typing. Every key stops and restarts tmr_sn, so the search runs only once a pause
    ''' in typing lasts the timer's full interval. KeyPress fires before the character reaches Text,
    ''' but the tick reads Text later, so the latest character is included.
    ''' </summary>
    Private Sub txt_quick_search_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_quick_search.KeyPress
        ' Keys arriving while the tick handler is running a search are ignored and do not schedule
        ' another search.
        If c_QuickFinding Then Exit Sub
        If tmr_sn.Enabled Then tmr_sn.Stop()
        tmr_sn.Enabled = True
        tmr_sn.Start()
    End Sub

    ''' <summary>
    ''' Runs the pending name search once. c_QuickFinding is raised around the search so KeyPress
    ''' does not restart the timer meanwhile. The timer is stopped first so it does not fire again
    ''' until the next keystroke.
    ''' </summary>
    Private Sub tmr_sn_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmr_sn.Tick
        c_QuickFinding = True
        tmr_sn.Stop()
        tmr_sn.Enabled = False
        p_update_item_list_by_name()
        c_QuickFinding = False
    End Sub
End Class
