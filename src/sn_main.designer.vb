Partial Class sn_main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(sn_main))
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Stretch Tips")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Abdominals")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Back")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Biceps")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Calves")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Chest")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Glutes")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Hamstrings")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Neck")
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Quadriceps")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Shoulders")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Triceps")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Trunk")
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Wrists & Ankles")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Stretch", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode4, TreeNode5, TreeNode6, TreeNode7, TreeNode8, TreeNode9, TreeNode10, TreeNode11, TreeNode12, TreeNode13, TreeNode14})
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Cardio")
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Cardio Types", New System.Windows.Forms.TreeNode() {TreeNode16})
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Nutritional Tips")
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Food Composition")
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Nutrition", New System.Windows.Forms.TreeNode() {TreeNode18, TreeNode19})
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Cooking Tips")
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Fat Loss")
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Lean Muscle")
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Shopping List")
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Meal Plans", New System.Windows.Forms.TreeNode() {TreeNode21, TreeNode22, TreeNode23, TreeNode24})
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Body Tone")
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Endurance Products")
        Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Functional Foods")
        Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Healthy Body")
        Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("High Protein Powders")
        Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Joint Products")
        Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Muscle Up")
        Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Non Soy Products")
        Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Protein & Carb Blend")
        Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sports Products")
        Dim TreeNode36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Tri Action Protein")
        Dim TreeNode37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vegetable Proteins Soy")
        Dim TreeNode38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Supplements", New System.Windows.Forms.TreeNode() {TreeNode26, TreeNode27, TreeNode28, TreeNode29, TreeNode30, TreeNode31, TreeNode32, TreeNode33, TreeNode34, TreeNode35, TreeNode36, TreeNode37})
        Dim TreeNode39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Module", New System.Windows.Forms.TreeNode() {TreeNode15, TreeNode17, TreeNode20, TreeNode25, TreeNode38})
        Me.ss_main = New System.Windows.Forms.StatusStrip
        Me.tssl_main = New System.Windows.Forms.ToolStripStatusLabel
        Me.ms_main = New System.Windows.Forms.MenuStrip
        Me.tsmi_file = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmi_exit = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmi_help = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmi_contents = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmi_website = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmi_registration = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmi_about = New System.Windows.Forms.ToolStripMenuItem
        Me.tc_main = New System.Windows.Forms.TabControl
        Me.tp_abdominals = New System.Windows.Forms.TabPage
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.RichTextBox13 = New System.Windows.Forms.RichTextBox
        Me.ll_abdominals_5_a = New System.Windows.Forms.LinkLabel
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.ll_abdominals_4_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox12 = New System.Windows.Forms.RichTextBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.ll_abdominals_3_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox11 = New System.Windows.Forms.RichTextBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.ll_abdominals_2_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox10 = New System.Windows.Forms.RichTextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.ll_abdominals_1_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox9 = New System.Windows.Forms.RichTextBox
        Me.tp_back = New System.Windows.Forms.TabPage
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.ll_back_4_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox16 = New System.Windows.Forms.RichTextBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.ll_back_3_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox15 = New System.Windows.Forms.RichTextBox
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.ll_back_2_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox18 = New System.Windows.Forms.RichTextBox
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.ll_back_1_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox14 = New System.Windows.Forms.RichTextBox
        Me.tp_biceps = New System.Windows.Forms.TabPage
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.ll_biceps_3_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox20 = New System.Windows.Forms.RichTextBox
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.ll_biceps_2_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox19 = New System.Windows.Forms.RichTextBox
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.ll_biceps_1_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox17 = New System.Windows.Forms.RichTextBox
        Me.tp_calves = New System.Windows.Forms.TabPage
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.ll_calves_3_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox23 = New System.Windows.Forms.RichTextBox
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.ll_calves_2_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox22 = New System.Windows.Forms.RichTextBox
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.ll_calves_1_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox21 = New System.Windows.Forms.RichTextBox
        Me.tp_chest = New System.Windows.Forms.TabPage
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        Me.ll_chest_3_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox26 = New System.Windows.Forms.RichTextBox
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.ll_chest_2_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox25 = New System.Windows.Forms.RichTextBox
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.ll_chest_1_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox24 = New System.Windows.Forms.RichTextBox
        Me.tp_glutes = New System.Windows.Forms.TabPage
        Me.GroupBox30 = New System.Windows.Forms.GroupBox
        Me.ll_glutes_6_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox32 = New System.Windows.Forms.RichTextBox
        Me.GroupBox29 = New System.Windows.Forms.GroupBox
        Me.ll_glutes_5_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox31 = New System.Windows.Forms.RichTextBox
        Me.GroupBox28 = New System.Windows.Forms.GroupBox
        Me.ll_glutes_4_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox30 = New System.Windows.Forms.RichTextBox
        Me.GroupBox27 = New System.Windows.Forms.GroupBox
        Me.ll_glutes_3_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox29 = New System.Windows.Forms.RichTextBox
        Me.GroupBox26 = New System.Windows.Forms.GroupBox
        Me.ll_glutes_2_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox28 = New System.Windows.Forms.RichTextBox
        Me.GroupBox25 = New System.Windows.Forms.GroupBox
        Me.ll_glutes_1_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox27 = New System.Windows.Forms.RichTextBox
        Me.tp_hamstrings = New System.Windows.Forms.TabPage
        Me.GroupBox33 = New System.Windows.Forms.GroupBox
        Me.ll_hamstrings_3_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox35 = New System.Windows.Forms.RichTextBox
        Me.GroupBox32 = New System.Windows.Forms.GroupBox
        Me.ll_hamstrings_2_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox34 = New System.Windows.Forms.RichTextBox
        Me.GroupBox31 = New System.Windows.Forms.GroupBox
        Me.ll_hamstrings_1_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox33 = New System.Windows.Forms.RichTextBox
        Me.tp_neck = New System.Windows.Forms.TabPage
        Me.GroupBox36 = New System.Windows.Forms.GroupBox
        Me.ll_neck_3_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox38 = New System.Windows.Forms.RichTextBox
        Me.GroupBox34 = New System.Windows.Forms.GroupBox
        Me.ll_neck_2_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox36 = New System.Windows.Forms.RichTextBox
        Me.GroupBox35 = New System.Windows.Forms.GroupBox
        Me.ll_neck_1_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox37 = New System.Windows.Forms.RichTextBox
        Me.tp_quadriceps = New System.Windows.Forms.TabPage
        Me.GroupBox39 = New System.Windows.Forms.GroupBox
        Me.ll_quadriceps_3_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox41 = New System.Windows.Forms.RichTextBox
        Me.GroupBox38 = New System.Windows.Forms.GroupBox
        Me.ll_quadriceps_2_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox40 = New System.Windows.Forms.RichTextBox
        Me.GroupBox37 = New System.Windows.Forms.GroupBox
        Me.ll_quadriceps_1_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox39 = New System.Windows.Forms.RichTextBox
        Me.tp_shoulders = New System.Windows.Forms.TabPage
        Me.GroupBox42 = New System.Windows.Forms.GroupBox
        Me.ll_shoulders_3_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox44 = New System.Windows.Forms.RichTextBox
        Me.GroupBox41 = New System.Windows.Forms.GroupBox
        Me.ll_shoulders_2_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox43 = New System.Windows.Forms.RichTextBox
        Me.GroupBox40 = New System.Windows.Forms.GroupBox
        Me.ll_shoulders_1_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox42 = New System.Windows.Forms.RichTextBox
        Me.tp_stretch_tips = New System.Windows.Forms.TabPage
        Me.wb_stretch_tips = New System.Windows.Forms.WebBrowser
        Me.tp_triceps = New System.Windows.Forms.TabPage
        Me.GroupBox45 = New System.Windows.Forms.GroupBox
        Me.ll_triceps_3_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox47 = New System.Windows.Forms.RichTextBox
        Me.GroupBox44 = New System.Windows.Forms.GroupBox
        Me.ll_triceps_2_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox46 = New System.Windows.Forms.RichTextBox
        Me.GroupBox43 = New System.Windows.Forms.GroupBox
        Me.ll_triceps_1_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox45 = New System.Windows.Forms.RichTextBox
        Me.tp_trunk = New System.Windows.Forms.TabPage
        Me.GroupBox48 = New System.Windows.Forms.GroupBox
        Me.ll_trunk_3_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox50 = New System.Windows.Forms.RichTextBox
        Me.GroupBox47 = New System.Windows.Forms.GroupBox
        Me.ll_trunk_2_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox49 = New System.Windows.Forms.RichTextBox
        Me.GroupBox46 = New System.Windows.Forms.GroupBox
        Me.ll_trunk_1_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox48 = New System.Windows.Forms.RichTextBox
        Me.tp_wrists_ankles = New System.Windows.Forms.TabPage
        Me.GroupBox51 = New System.Windows.Forms.GroupBox
        Me.ll_wrists_ankles_3_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox53 = New System.Windows.Forms.RichTextBox
        Me.GroupBox50 = New System.Windows.Forms.GroupBox
        Me.ll_wrists_ankles_2_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox52 = New System.Windows.Forms.RichTextBox
        Me.GroupBox49 = New System.Windows.Forms.GroupBox
        Me.ll_wrists_ankles_1_a = New System.Windows.Forms.LinkLabel
        Me.RichTextBox51 = New System.Windows.Forms.RichTextBox
        Me.tp_cardio = New System.Windows.Forms.TabPage
        Me.pnl_cardio = New System.Windows.Forms.Panel
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.RichTextBox7 = New System.Windows.Forms.RichTextBox
        Me.ll_cardion_6_a = New System.Windows.Forms.LinkLabel
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.RichTextBox8 = New System.Windows.Forms.RichTextBox
        Me.ll_cardion_5_a = New System.Windows.Forms.LinkLabel
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.RichTextBox5 = New System.Windows.Forms.RichTextBox
        Me.ll_cardio_4_a = New System.Windows.Forms.LinkLabel
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.ll_cardio_3_b = New System.Windows.Forms.LinkLabel
        Me.RichTextBox6 = New System.Windows.Forms.RichTextBox
        Me.ll_cardio_3_a = New System.Windows.Forms.LinkLabel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.RichTextBox4 = New System.Windows.Forms.RichTextBox
        Me.ll_cardio_2_a = New System.Windows.Forms.LinkLabel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox
        Me.ll_cardio_1_a = New System.Windows.Forms.LinkLabel
        Me.tp_food_composition = New System.Windows.Forms.TabPage
        Me.gb_source = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.gb_item_list = New System.Windows.Forms.GroupBox
        Me.lb_food_item = New System.Windows.Forms.ListBox
        Me.bs_food_desc = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ds_food_desc = New ZenraRen.ds_food_desc
        Me.gb_search = New System.Windows.Forms.GroupBox
        Me.txt_quick_search = New System.Windows.Forms.TextBox
        Me.gb_per_100g = New System.Windows.Forms.GroupBox
        Me.lv_nutri_details = New System.Windows.Forms.ListView
        Me.Nutrient = New System.Windows.Forms.ColumnHeader
        Me.Value = New System.Windows.Forms.ColumnHeader
        Me.gb_fd_group = New System.Windows.Forms.GroupBox
        Me.cb_fd_group = New System.Windows.Forms.ComboBox
        Me.bs_fd_group = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ds_fd_group = New ZenraRen.ds_fd_group
        Me.tp_cooking_tips = New System.Windows.Forms.TabPage
        Me.wb_cooking_tips = New System.Windows.Forms.WebBrowser
        Me.tp_fat_loss = New System.Windows.Forms.TabPage
        Me.wb_fat_loss = New System.Windows.Forms.WebBrowser
        Me.tp_lean_muscle = New System.Windows.Forms.TabPage
        Me.wb_lean_muscle = New System.Windows.Forms.WebBrowser
        Me.tp_nutritional_tips = New System.Windows.Forms.TabPage
        Me.wb_nutritional_tips = New System.Windows.Forms.WebBrowser
        Me.tp_shopping_list = New System.Windows.Forms.TabPage
        Me.wb_shopping_list = New System.Windows.Forms.WebBrowser
        Me.tp_body_tone = New System.Windows.Forms.TabPage
        Me.wb_body_tone = New System.Windows.Forms.WebBrowser
        Me.tp_endurance_products = New System.Windows.Forms.TabPage
        Me.wb_endurance_products = New System.Windows.Forms.WebBrowser
        Me.tp_funcational_foods = New System.Windows.Forms.TabPage
        Me.wb_functional_foods = New System.Windows.Forms.WebBrowser
        Me.tp_healthy_body = New System.Windows.Forms.TabPage
        Me.wb_healthy_body = New System.Windows.Forms.WebBrowser
        Me.tp_joint_products = New System.Windows.Forms.TabPage
        Me.wb_joint_products = New System.Windows.Forms.WebBrowser
        Me.tp_muscle_up = New System.Windows.Forms.TabPage
        Me.wb_muscle_up = New System.Windows.Forms.WebBrowser
        Me.tp_non_soy_products = New System.Windows.Forms.TabPage
        Me.wb_non_soy_products = New System.Windows.Forms.WebBrowser
        Me.tp_tri_action_protein = New System.Windows.Forms.TabPage
        Me.wb_tri_action_protein = New System.Windows.Forms.WebBrowser
        Me.tp_vegetable_proteins_soy = New System.Windows.Forms.TabPage
        Me.wb_vegetable_proteins_soy = New System.Windows.Forms.WebBrowser
        Me.tp_sports_products = New System.Windows.Forms.TabPage
        Me.wb_sports_products = New System.Windows.Forms.WebBrowser
        Me.tp_high_protein_powders = New System.Windows.Forms.TabPage
        Me.wb_high_protein_powders = New System.Windows.Forms.WebBrowser
        Me.tp_protein_carb_blend = New System.Windows.Forms.TabPage
        Me.wb_protein_carb_blend = New System.Windows.Forms.WebBrowser
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.spc_main = New System.Windows.Forms.SplitContainer
        Me.tv_main = New System.Windows.Forms.TreeView
        Me.tc_hidden = New System.Windows.Forms.TabControl
        Me.ta_fd_group = New ZenraRen.ds_fd_groupTableAdapters.FD_GROUPTableAdapter
        Me.ta_food_des = New ZenraRen.ds_food_descTableAdapters.FOOD_DESTableAdapter
        Me.Ds_nutri_details = New ZenraRen.ds_nutri_details
        Me.ta_nutri_details = New ZenraRen.ds_nutri_detailsTableAdapters.DataTable_FoodNutriDetailsTableAdapter
        Me.tmr_sn = New System.Windows.Forms.Timer(Me.components)
        Me.ss_main.SuspendLayout()
        Me.ms_main.SuspendLayout()
        Me.tc_main.SuspendLayout()
        Me.tp_abdominals.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.tp_back.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.tp_biceps.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.tp_calves.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.tp_chest.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.tp_glutes.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.tp_hamstrings.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.tp_neck.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.tp_quadriceps.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.tp_shoulders.SuspendLayout()
        Me.GroupBox42.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        Me.tp_stretch_tips.SuspendLayout()
        Me.tp_triceps.SuspendLayout()
        Me.GroupBox45.SuspendLayout()
        Me.GroupBox44.SuspendLayout()
        Me.GroupBox43.SuspendLayout()
        Me.tp_trunk.SuspendLayout()
        Me.GroupBox48.SuspendLayout()
        Me.GroupBox47.SuspendLayout()
        Me.GroupBox46.SuspendLayout()
        Me.tp_wrists_ankles.SuspendLayout()
        Me.GroupBox51.SuspendLayout()
        Me.GroupBox50.SuspendLayout()
        Me.GroupBox49.SuspendLayout()
        Me.tp_cardio.SuspendLayout()
        Me.pnl_cardio.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tp_food_composition.SuspendLayout()
        Me.gb_source.SuspendLayout()
        Me.gb_item_list.SuspendLayout()
        CType(Me.bs_food_desc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ds_food_desc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gb_search.SuspendLayout()
        Me.gb_per_100g.SuspendLayout()
        Me.gb_fd_group.SuspendLayout()
        CType(Me.bs_fd_group, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ds_fd_group, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tp_cooking_tips.SuspendLayout()
        Me.tp_fat_loss.SuspendLayout()
        Me.tp_lean_muscle.SuspendLayout()
        Me.tp_nutritional_tips.SuspendLayout()
        Me.tp_shopping_list.SuspendLayout()
        Me.tp_body_tone.SuspendLayout()
        Me.tp_endurance_products.SuspendLayout()
        Me.tp_funcational_foods.SuspendLayout()
        Me.tp_healthy_body.SuspendLayout()
        Me.tp_joint_products.SuspendLayout()
        Me.tp_muscle_up.SuspendLayout()
        Me.tp_non_soy_products.SuspendLayout()
        Me.tp_tri_action_protein.SuspendLayout()
        Me.tp_vegetable_proteins_soy.SuspendLayout()
        Me.tp_sports_products.SuspendLayout()
        Me.tp_high_protein_powders.SuspendLayout()
        Me.tp_protein_carb_blend.SuspendLayout()
        Me.spc_main.Panel1.SuspendLayout()
        Me.spc_main.Panel2.SuspendLayout()
        Me.spc_main.SuspendLayout()
        CType(Me.Ds_nutri_details, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ss_main
        '
        Me.ss_main.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssl_main})
        Me.ss_main.Location = New System.Drawing.Point(0, 640)
        Me.ss_main.Name = "ss_main"
        Me.ss_main.Size = New System.Drawing.Size(992, 22)
        Me.ss_main.TabIndex = 0
        Me.ss_main.Text = "StatusStrip1"
        '
        'tssl_main
        '
        Me.tssl_main.Name = "tssl_main"
        Me.tssl_main.Size = New System.Drawing.Size(96, 17)
        Me.tssl_main.Text = "Stretch && Nutrition"
        '
        'ms_main
        '
        Me.ms_main.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmi_file, Me.tsmi_help})
        Me.ms_main.Location = New System.Drawing.Point(0, 0)
        Me.ms_main.Name = "ms_main"
        Me.ms_main.Size = New System.Drawing.Size(992, 24)
        Me.ms_main.TabIndex = 1
        Me.ms_main.Text = "MenuStrip1"
        '
        'tsmi_file
        '
        Me.tsmi_file.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmi_exit})
        Me.tsmi_file.Name = "tsmi_file"
        Me.tsmi_file.Size = New System.Drawing.Size(35, 20)
        Me.tsmi_file.Text = "&File"
        '
        'tsmi_exit
        '
        Me.tsmi_exit.Name = "tsmi_exit"
        Me.tsmi_exit.Size = New System.Drawing.Size(103, 22)
        Me.tsmi_exit.Text = "&Exit"
        '
        'tsmi_help
        '
        Me.tsmi_help.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmi_contents, Me.tsmi_website, Me.tsmi_registration, Me.tsmi_about})
        Me.tsmi_help.Name = "tsmi_help"
        Me.tsmi_help.Size = New System.Drawing.Size(40, 20)
        Me.tsmi_help.Text = "&Help"
        '
        'tsmi_contents
        '
        Me.tsmi_contents.Name = "tsmi_contents"
        Me.tsmi_contents.Size = New System.Drawing.Size(143, 22)
        Me.tsmi_contents.Text = "&Contents"
        '
        'tsmi_website
        '
        Me.tsmi_website.Name = "tsmi_website"
        Me.tsmi_website.Size = New System.Drawing.Size(143, 22)
        Me.tsmi_website.Text = "&Website"
        '
        'tsmi_registration
        '
        Me.tsmi_registration.Name = "tsmi_registration"
        Me.tsmi_registration.Size = New System.Drawing.Size(143, 22)
        Me.tsmi_registration.Text = "&Registration"
        '
        'tsmi_about
        '
        Me.tsmi_about.Name = "tsmi_about"
        Me.tsmi_about.Size = New System.Drawing.Size(143, 22)
        Me.tsmi_about.Text = "&About"
        '
        'tc_main
        '
        Me.tc_main.Controls.Add(Me.tp_abdominals)
        Me.tc_main.Controls.Add(Me.tp_back)
        Me.tc_main.Controls.Add(Me.tp_biceps)
        Me.tc_main.Controls.Add(Me.tp_calves)
        Me.tc_main.Controls.Add(Me.tp_chest)
        Me.tc_main.Controls.Add(Me.tp_glutes)
        Me.tc_main.Controls.Add(Me.tp_hamstrings)
        Me.tc_main.Controls.Add(Me.tp_neck)
        Me.tc_main.Controls.Add(Me.tp_quadriceps)
        Me.tc_main.Controls.Add(Me.tp_shoulders)
        Me.tc_main.Controls.Add(Me.tp_stretch_tips)
        Me.tc_main.Controls.Add(Me.tp_triceps)
        Me.tc_main.Controls.Add(Me.tp_trunk)
        Me.tc_main.Controls.Add(Me.tp_wrists_ankles)
        Me.tc_main.Controls.Add(Me.tp_cardio)
        Me.tc_main.Controls.Add(Me.tp_food_composition)
        Me.tc_main.Controls.Add(Me.tp_cooking_tips)
        Me.tc_main.Controls.Add(Me.tp_fat_loss)
        Me.tc_main.Controls.Add(Me.tp_lean_muscle)
        Me.tc_main.Controls.Add(Me.tp_nutritional_tips)
        Me.tc_main.Controls.Add(Me.tp_shopping_list)
        Me.tc_main.Controls.Add(Me.tp_body_tone)
        Me.tc_main.Controls.Add(Me.tp_endurance_products)
        Me.tc_main.Controls.Add(Me.tp_funcational_foods)
        Me.tc_main.Controls.Add(Me.tp_healthy_body)
        Me.tc_main.Controls.Add(Me.tp_joint_products)
        Me.tc_main.Controls.Add(Me.tp_muscle_up)
        Me.tc_main.Controls.Add(Me.tp_non_soy_products)
        Me.tc_main.Controls.Add(Me.tp_tri_action_protein)
        Me.tc_main.Controls.Add(Me.tp_vegetable_proteins_soy)
        Me.tc_main.Controls.Add(Me.tp_sports_products)
        Me.tc_main.Controls.Add(Me.tp_high_protein_powders)
        Me.tc_main.Controls.Add(Me.tp_protein_carb_blend)
        Me.tc_main.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tc_main.Location = New System.Drawing.Point(0, 0)
        Me.tc_main.Name = "tc_main"
        Me.tc_main.SelectedIndex = 0
        Me.tc_main.Size = New System.Drawing.Size(781, 614)
        Me.tc_main.TabIndex = 2
        '
        'tp_abdominals
        '
        Me.tp_abdominals.Controls.Add(Me.GroupBox11)
        Me.tp_abdominals.Controls.Add(Me.GroupBox10)
        Me.tp_abdominals.Controls.Add(Me.GroupBox9)
        Me.tp_abdominals.Controls.Add(Me.GroupBox8)
        Me.tp_abdominals.Controls.Add(Me.GroupBox7)
        Me.tp_abdominals.Location = New System.Drawing.Point(4, 22)
        Me.tp_abdominals.Name = "tp_abdominals"
        Me.tp_abdominals.Padding = New System.Windows.Forms.Padding(3)
        Me.tp_abdominals.Size = New System.Drawing.Size(773, 588)
        Me.tp_abdominals.TabIndex = 0
        Me.tp_abdominals.Text = "Abdominals"
        Me.tp_abdominals.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.White
        Me.GroupBox11.Controls.Add(Me.RichTextBox13)
        Me.GroupBox11.Controls.Add(Me.ll_abdominals_5_a)
        Me.GroupBox11.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox11.Location = New System.Drawing.Point(3, 335)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(767, 125)
        Me.GroupBox11.TabIndex = 81
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "5.   Upper Torso"
        '
        'RichTextBox13
        '
        Me.RichTextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox13.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox13.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox13.Name = "RichTextBox13"
        Me.RichTextBox13.Size = New System.Drawing.Size(761, 81)
        Me.RichTextBox13.TabIndex = 10
        Me.RichTextBox13.Text = resources.GetString("RichTextBox13.Text")
        '
        'll_abdominals_5_a
        '
        Me.ll_abdominals_5_a.AutoSize = True
        Me.ll_abdominals_5_a.Location = New System.Drawing.Point(8, 100)
        Me.ll_abdominals_5_a.Name = "ll_abdominals_5_a"
        Me.ll_abdominals_5_a.Size = New System.Drawing.Size(124, 13)
        Me.ll_abdominals_5_a.TabIndex = 9
        Me.ll_abdominals_5_a.TabStop = True
        Me.ll_abdominals_5_a.Text = "Upper Torso (Animation)"
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.White
        Me.GroupBox10.Controls.Add(Me.ll_abdominals_4_a)
        Me.GroupBox10.Controls.Add(Me.RichTextBox12)
        Me.GroupBox10.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox10.Location = New System.Drawing.Point(3, 252)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(767, 83)
        Me.GroupBox10.TabIndex = 79
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "4.   Swiss Ball (Side)"
        '
        'll_abdominals_4_a
        '
        Me.ll_abdominals_4_a.AutoSize = True
        Me.ll_abdominals_4_a.Location = New System.Drawing.Point(8, 60)
        Me.ll_abdominals_4_a.Name = "ll_abdominals_4_a"
        Me.ll_abdominals_4_a.Size = New System.Drawing.Size(133, 13)
        Me.ll_abdominals_4_a.TabIndex = 5
        Me.ll_abdominals_4_a.TabStop = True
        Me.ll_abdominals_4_a.Text = "Swiss Ball Side (Animation)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'RichTextBox12
        '
        Me.RichTextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox12.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox12.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox12.Name = "RichTextBox12"
        Me.RichTextBox12.Size = New System.Drawing.Size(761, 41)
        Me.RichTextBox12.TabIndex = 4
        Me.RichTextBox12.Text = resources.GetString("RichTextBox12.Text")
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.White
        Me.GroupBox9.Controls.Add(Me.ll_abdominals_3_a)
        Me.GroupBox9.Controls.Add(Me.RichTextBox11)
        Me.GroupBox9.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox9.Location = New System.Drawing.Point(3, 169)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(767, 83)
        Me.GroupBox9.TabIndex = 78
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "3.   Swiss Ball (Back)"
        '
        'll_abdominals_3_a
        '
        Me.ll_abdominals_3_a.AutoSize = True
        Me.ll_abdominals_3_a.Location = New System.Drawing.Point(8, 60)
        Me.ll_abdominals_3_a.Name = "ll_abdominals_3_a"
        Me.ll_abdominals_3_a.Size = New System.Drawing.Size(135, 13)
        Me.ll_abdominals_3_a.TabIndex = 5
        Me.ll_abdominals_3_a.TabStop = True
        Me.ll_abdominals_3_a.Text = "Swiss Ball Back (Animation)"
        '
        'RichTextBox11
        '
        Me.RichTextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox11.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox11.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox11.Name = "RichTextBox11"
        Me.RichTextBox11.Size = New System.Drawing.Size(761, 41)
        Me.RichTextBox11.TabIndex = 4
        Me.RichTextBox11.Text = resources.GetString("RichTextBox11.Text")
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.White
        Me.GroupBox8.Controls.Add(Me.ll_abdominals_2_a)
        Me.GroupBox8.Controls.Add(Me.RichTextBox10)
        Me.GroupBox8.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox8.Location = New System.Drawing.Point(3, 86)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(767, 83)
        Me.GroupBox8.TabIndex = 77
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "2.   Hands Over Head"
        '
        'll_abdominals_2_a
        '
        Me.ll_abdominals_2_a.AutoSize = True
        Me.ll_abdominals_2_a.Location = New System.Drawing.Point(8, 60)
        Me.ll_abdominals_2_a.Name = "ll_abdominals_2_a"
        Me.ll_abdominals_2_a.Size = New System.Drawing.Size(150, 13)
        Me.ll_abdominals_2_a.TabIndex = 5
        Me.ll_abdominals_2_a.TabStop = True
        Me.ll_abdominals_2_a.Text = "Hands Over Head (Animation)"
        '
        'RichTextBox10
        '
        Me.RichTextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox10.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox10.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox10.Name = "RichTextBox10"
        Me.RichTextBox10.Size = New System.Drawing.Size(761, 41)
        Me.RichTextBox10.TabIndex = 4
        Me.RichTextBox10.Text = resources.GetString("RichTextBox10.Text")
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.White
        Me.GroupBox7.Controls.Add(Me.ll_abdominals_1_a)
        Me.GroupBox7.Controls.Add(Me.RichTextBox9)
        Me.GroupBox7.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox7.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(767, 83)
        Me.GroupBox7.TabIndex = 76
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "1.   Ankle Grab"
        '
        'll_abdominals_1_a
        '
        Me.ll_abdominals_1_a.AutoSize = True
        Me.ll_abdominals_1_a.Location = New System.Drawing.Point(8, 61)
        Me.ll_abdominals_1_a.Name = "ll_abdominals_1_a"
        Me.ll_abdominals_1_a.Size = New System.Drawing.Size(117, 13)
        Me.ll_abdominals_1_a.TabIndex = 6
        Me.ll_abdominals_1_a.TabStop = True
        Me.ll_abdominals_1_a.Text = "Ankle Grab (Animation)"
        '
        'RichTextBox9
        '
        Me.RichTextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox9.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox9.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox9.Name = "RichTextBox9"
        Me.RichTextBox9.Size = New System.Drawing.Size(761, 41)
        Me.RichTextBox9.TabIndex = 4
        Me.RichTextBox9.Text = resources.GetString("RichTextBox9.Text")
        '
        'tp_back
        '
        Me.tp_back.Controls.Add(Me.GroupBox14)
        Me.tp_back.Controls.Add(Me.GroupBox13)
        Me.tp_back.Controls.Add(Me.GroupBox18)
        Me.tp_back.Controls.Add(Me.GroupBox12)
        Me.tp_back.Location = New System.Drawing.Point(4, 22)
        Me.tp_back.Name = "tp_back"
        Me.tp_back.Padding = New System.Windows.Forms.Padding(3)
        Me.tp_back.Size = New System.Drawing.Size(773, 588)
        Me.tp_back.TabIndex = 1
        Me.tp_back.Text = "Back"
        Me.tp_back.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.White
        Me.GroupBox14.Controls.Add(Me.ll_back_4_a)
        Me.GroupBox14.Controls.Add(Me.RichTextBox16)
        Me.GroupBox14.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox14.Location = New System.Drawing.Point(3, 282)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(767, 98)
        Me.GroupBox14.TabIndex = 93
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "4.   Upper Back Cat Stretch"
        '
        'll_back_4_a
        '
        Me.ll_back_4_a.AutoSize = True
        Me.ll_back_4_a.Location = New System.Drawing.Point(8, 75)
        Me.ll_back_4_a.Name = "ll_back_4_a"
        Me.ll_back_4_a.Size = New System.Drawing.Size(177, 13)
        Me.ll_back_4_a.TabIndex = 6
        Me.ll_back_4_a.TabStop = True
        Me.ll_back_4_a.Text = "Upper Back Cat Stretch (Animation)"
        '
        'RichTextBox16
        '
        Me.RichTextBox16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox16.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox16.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox16.Name = "RichTextBox16"
        Me.RichTextBox16.Size = New System.Drawing.Size(761, 55)
        Me.RichTextBox16.TabIndex = 4
        Me.RichTextBox16.Text = resources.GetString("RichTextBox16.Text")
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.Color.White
        Me.GroupBox13.Controls.Add(Me.ll_back_3_a)
        Me.GroupBox13.Controls.Add(Me.RichTextBox15)
        Me.GroupBox13.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox13.Location = New System.Drawing.Point(3, 184)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(767, 98)
        Me.GroupBox13.TabIndex = 92
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "3.   Upper Back Basket Stretch"
        '
        'll_back_3_a
        '
        Me.ll_back_3_a.AutoSize = True
        Me.ll_back_3_a.Location = New System.Drawing.Point(8, 75)
        Me.ll_back_3_a.Name = "ll_back_3_a"
        Me.ll_back_3_a.Size = New System.Drawing.Size(192, 13)
        Me.ll_back_3_a.TabIndex = 6
        Me.ll_back_3_a.TabStop = True
        Me.ll_back_3_a.Text = "Upper Back Basket Stretch (Animation)"
        '
        'RichTextBox15
        '
        Me.RichTextBox15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox15.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox15.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox15.Name = "RichTextBox15"
        Me.RichTextBox15.Size = New System.Drawing.Size(761, 55)
        Me.RichTextBox15.TabIndex = 4
        Me.RichTextBox15.Text = resources.GetString("RichTextBox15.Text")
        '
        'GroupBox18
        '
        Me.GroupBox18.BackColor = System.Drawing.Color.White
        Me.GroupBox18.Controls.Add(Me.ll_back_2_a)
        Me.GroupBox18.Controls.Add(Me.RichTextBox18)
        Me.GroupBox18.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox18.Location = New System.Drawing.Point(3, 116)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(767, 68)
        Me.GroupBox18.TabIndex = 91
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "2.   Lower Back Stretch"
        '
        'll_back_2_a
        '
        Me.ll_back_2_a.AutoSize = True
        Me.ll_back_2_a.Location = New System.Drawing.Point(8, 45)
        Me.ll_back_2_a.Name = "ll_back_2_a"
        Me.ll_back_2_a.Size = New System.Drawing.Size(157, 13)
        Me.ll_back_2_a.TabIndex = 11
        Me.ll_back_2_a.TabStop = True
        Me.ll_back_2_a.Text = "Lower Back Stretch (Animation)"
        '
        'RichTextBox18
        '
        Me.RichTextBox18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox18.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox18.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox18.Name = "RichTextBox18"
        Me.RichTextBox18.Size = New System.Drawing.Size(761, 26)
        Me.RichTextBox18.TabIndex = 10
        Me.RichTextBox18.Text = resources.GetString("RichTextBox18.Text")
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.White
        Me.GroupBox12.Controls.Add(Me.ll_back_1_a)
        Me.GroupBox12.Controls.Add(Me.RichTextBox14)
        Me.GroupBox12.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox12.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(767, 113)
        Me.GroupBox12.TabIndex = 77
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "1.   Back Knee Hug"
        '
        'll_back_1_a
        '
        Me.ll_back_1_a.AutoSize = True
        Me.ll_back_1_a.Location = New System.Drawing.Point(8, 89)
        Me.ll_back_1_a.Name = "ll_back_1_a"
        Me.ll_back_1_a.Size = New System.Drawing.Size(136, 13)
        Me.ll_back_1_a.TabIndex = 6
        Me.ll_back_1_a.TabStop = True
        Me.ll_back_1_a.Text = "Back Knee Hug (Animation)"
        '
        'RichTextBox14
        '
        Me.RichTextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox14.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox14.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox14.Name = "RichTextBox14"
        Me.RichTextBox14.Size = New System.Drawing.Size(761, 69)
        Me.RichTextBox14.TabIndex = 4
        Me.RichTextBox14.Text = resources.GetString("RichTextBox14.Text")
        '
        'tp_biceps
        '
        Me.tp_biceps.Controls.Add(Me.GroupBox17)
        Me.tp_biceps.Controls.Add(Me.GroupBox16)
        Me.tp_biceps.Controls.Add(Me.GroupBox15)
        Me.tp_biceps.Location = New System.Drawing.Point(4, 22)
        Me.tp_biceps.Name = "tp_biceps"
        Me.tp_biceps.Padding = New System.Windows.Forms.Padding(3)
        Me.tp_biceps.Size = New System.Drawing.Size(773, 588)
        Me.tp_biceps.TabIndex = 2
        Me.tp_biceps.Text = "Biceps"
        Me.tp_biceps.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.BackColor = System.Drawing.Color.White
        Me.GroupBox17.Controls.Add(Me.ll_biceps_3_a)
        Me.GroupBox17.Controls.Add(Me.RichTextBox20)
        Me.GroupBox17.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox17.Location = New System.Drawing.Point(3, 184)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(767, 98)
        Me.GroupBox17.TabIndex = 80
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "3.   Rear Bicep Stretch"
        '
        'll_biceps_3_a
        '
        Me.ll_biceps_3_a.AutoSize = True
        Me.ll_biceps_3_a.Location = New System.Drawing.Point(8, 75)
        Me.ll_biceps_3_a.Name = "ll_biceps_3_a"
        Me.ll_biceps_3_a.Size = New System.Drawing.Size(154, 13)
        Me.ll_biceps_3_a.TabIndex = 6
        Me.ll_biceps_3_a.TabStop = True
        Me.ll_biceps_3_a.Text = "Rear Bicep Stretch (Animation)"
        '
        'RichTextBox20
        '
        Me.RichTextBox20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox20.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox20.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox20.Name = "RichTextBox20"
        Me.RichTextBox20.Size = New System.Drawing.Size(761, 55)
        Me.RichTextBox20.TabIndex = 4
        Me.RichTextBox20.Text = resources.GetString("RichTextBox20.Text")
        '
        'GroupBox16
        '
        Me.GroupBox16.BackColor = System.Drawing.Color.White
        Me.GroupBox16.Controls.Add(Me.ll_biceps_2_a)
        Me.GroupBox16.Controls.Add(Me.RichTextBox19)
        Me.GroupBox16.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox16.Location = New System.Drawing.Point(3, 101)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(767, 83)
        Me.GroupBox16.TabIndex = 79
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Tag = ""
        Me.GroupBox16.Text = "2.   Hand Against Wall"
        '
        'll_biceps_2_a
        '
        Me.ll_biceps_2_a.AutoSize = True
        Me.ll_biceps_2_a.Location = New System.Drawing.Point(8, 61)
        Me.ll_biceps_2_a.Name = "ll_biceps_2_a"
        Me.ll_biceps_2_a.Size = New System.Drawing.Size(152, 13)
        Me.ll_biceps_2_a.TabIndex = 6
        Me.ll_biceps_2_a.TabStop = True
        Me.ll_biceps_2_a.Text = "Hand Against Wall (Animation)"
        '
        'RichTextBox19
        '
        Me.RichTextBox19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox19.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox19.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox19.Name = "RichTextBox19"
        Me.RichTextBox19.Size = New System.Drawing.Size(761, 41)
        Me.RichTextBox19.TabIndex = 4
        Me.RichTextBox19.Text = resources.GetString("RichTextBox19.Text")
        '
        'GroupBox15
        '
        Me.GroupBox15.BackColor = System.Drawing.Color.White
        Me.GroupBox15.Controls.Add(Me.ll_biceps_1_a)
        Me.GroupBox15.Controls.Add(Me.RichTextBox17)
        Me.GroupBox15.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox15.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(767, 98)
        Me.GroupBox15.TabIndex = 78
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "1.   Biceps Stretch"
        '
        'll_biceps_1_a
        '
        Me.ll_biceps_1_a.AutoSize = True
        Me.ll_biceps_1_a.Location = New System.Drawing.Point(8, 75)
        Me.ll_biceps_1_a.Name = "ll_biceps_1_a"
        Me.ll_biceps_1_a.Size = New System.Drawing.Size(133, 13)
        Me.ll_biceps_1_a.TabIndex = 6
        Me.ll_biceps_1_a.TabStop = True
        Me.ll_biceps_1_a.Text = "Biceps Stretch (Animation)"
        '
        'RichTextBox17
        '
        Me.RichTextBox17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox17.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox17.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox17.Name = "RichTextBox17"
        Me.RichTextBox17.Size = New System.Drawing.Size(761, 55)
        Me.RichTextBox17.TabIndex = 4
        Me.RichTextBox17.Text = resources.GetString("RichTextBox17.Text")
        '
        'tp_calves
        '
        Me.tp_calves.Controls.Add(Me.GroupBox21)
        Me.tp_calves.Controls.Add(Me.GroupBox20)
        Me.tp_calves.Controls.Add(Me.GroupBox19)
        Me.tp_calves.Location = New System.Drawing.Point(4, 22)
        Me.tp_calves.Name = "tp_calves"
        Me.tp_calves.Padding = New System.Windows.Forms.Padding(3)
        Me.tp_calves.Size = New System.Drawing.Size(773, 588)
        Me.tp_calves.TabIndex = 3
        Me.tp_calves.Text = "Calves"
        Me.tp_calves.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.BackColor = System.Drawing.Color.White
        Me.GroupBox21.Controls.Add(Me.ll_calves_3_a)
        Me.GroupBox21.Controls.Add(Me.RichTextBox23)
        Me.GroupBox21.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox21.Location = New System.Drawing.Point(3, 214)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(767, 68)
        Me.GroupBox21.TabIndex = 92
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "3.   Standing Tall Stretch"
        '
        'll_calves_3_a
        '
        Me.ll_calves_3_a.AutoSize = True
        Me.ll_calves_3_a.Location = New System.Drawing.Point(8, 45)
        Me.ll_calves_3_a.Name = "ll_calves_3_a"
        Me.ll_calves_3_a.Size = New System.Drawing.Size(164, 13)
        Me.ll_calves_3_a.TabIndex = 11
        Me.ll_calves_3_a.TabStop = True
        Me.ll_calves_3_a.Text = "Standing Tall Stretch (Animation)"
        '
        'RichTextBox23
        '
        Me.RichTextBox23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox23.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox23.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox23.Name = "RichTextBox23"
        Me.RichTextBox23.Size = New System.Drawing.Size(761, 26)
        Me.RichTextBox23.TabIndex = 10
        Me.RichTextBox23.Text = "•  Stand straight with your knees locked onto an inclined step. Place your arms o" & _
            "n a wall and lean forward to feel the stretch." & Global.Microsoft.VisualBasic.ChrW(10) & "•  Hold the stretch for at least 10 seconds and repeat as required."
        '
        'GroupBox20
        '
        Me.GroupBox20.BackColor = System.Drawing.Color.White
        Me.GroupBox20.Controls.Add(Me.ll_calves_2_a)
        Me.GroupBox20.Controls.Add(Me.RichTextBox22)
        Me.GroupBox20.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox20.Location = New System.Drawing.Point(3, 116)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(767, 98)
        Me.GroupBox20.TabIndex = 90
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "2.   Short Calf Stretch"
        '
        'll_calves_2_a
        '
        Me.ll_calves_2_a.AutoSize = True
        Me.ll_calves_2_a.Location = New System.Drawing.Point(8, 74)
        Me.ll_calves_2_a.Name = "ll_calves_2_a"
        Me.ll_calves_2_a.Size = New System.Drawing.Size(151, 13)
        Me.ll_calves_2_a.TabIndex = 6
        Me.ll_calves_2_a.TabStop = True
        Me.ll_calves_2_a.Text = "Short Calf Stretch (Animation)"
        '
        'RichTextBox22
        '
        Me.RichTextBox22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox22.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox22.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox22.Name = "RichTextBox22"
        Me.RichTextBox22.Size = New System.Drawing.Size(761, 55)
        Me.RichTextBox22.TabIndex = 5
        Me.RichTextBox22.Text = resources.GetString("RichTextBox22.Text")
        '
        'GroupBox19
        '
        Me.GroupBox19.BackColor = System.Drawing.Color.White
        Me.GroupBox19.Controls.Add(Me.ll_calves_1_a)
        Me.GroupBox19.Controls.Add(Me.RichTextBox21)
        Me.GroupBox19.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox19.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(767, 113)
        Me.GroupBox19.TabIndex = 89
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "1.   Heel-to-Floor Calf Stretch"
        '
        'll_calves_1_a
        '
        Me.ll_calves_1_a.AutoSize = True
        Me.ll_calves_1_a.Location = New System.Drawing.Point(8, 89)
        Me.ll_calves_1_a.Name = "ll_calves_1_a"
        Me.ll_calves_1_a.Size = New System.Drawing.Size(188, 13)
        Me.ll_calves_1_a.TabIndex = 6
        Me.ll_calves_1_a.TabStop = True
        Me.ll_calves_1_a.Text = "Heel-to-Floor Calf Stretch (Animation)"
        '
        'RichTextBox21
        '
        Me.RichTextBox21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox21.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox21.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox21.Name = "RichTextBox21"
        Me.RichTextBox21.Size = New System.Drawing.Size(761, 69)
        Me.RichTextBox21.TabIndex = 5
        Me.RichTextBox21.Text = resources.GetString("RichTextBox21.Text")
        '
        'tp_chest
        '
        Me.tp_chest.Controls.Add(Me.GroupBox24)
        Me.tp_chest.Controls.Add(Me.GroupBox23)
        Me.tp_chest.Controls.Add(Me.GroupBox22)
        Me.tp_chest.Location = New System.Drawing.Point(4, 22)
        Me.tp_chest.Name = "tp_chest"
        Me.tp_chest.Padding = New System.Windows.Forms.Padding(3)
        Me.tp_chest.Size = New System.Drawing.Size(773, 588)
        Me.tp_chest.TabIndex = 4
        Me.tp_chest.Text = "Chest"
        Me.tp_chest.UseVisualStyleBackColor = True
        '
        'GroupBox24
        '
        Me.GroupBox24.BackColor = System.Drawing.Color.White
        Me.GroupBox24.Controls.Add(Me.ll_chest_3_a)
        Me.GroupBox24.Controls.Add(Me.RichTextBox26)
        Me.GroupBox24.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox24.Location = New System.Drawing.Point(3, 169)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(767, 68)
        Me.GroupBox24.TabIndex = 95
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "3.   Standing Door Stretch"
        '
        'll_chest_3_a
        '
        Me.ll_chest_3_a.AutoSize = True
        Me.ll_chest_3_a.Location = New System.Drawing.Point(8, 45)
        Me.ll_chest_3_a.Name = "ll_chest_3_a"
        Me.ll_chest_3_a.Size = New System.Drawing.Size(171, 13)
        Me.ll_chest_3_a.TabIndex = 11
        Me.ll_chest_3_a.TabStop = True
        Me.ll_chest_3_a.Text = "Standing Door Stretch (Animation)"
        '
        'RichTextBox26
        '
        Me.RichTextBox26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox26.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox26.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox26.Name = "RichTextBox26"
        Me.RichTextBox26.Size = New System.Drawing.Size(761, 26)
        Me.RichTextBox26.TabIndex = 10
        Me.RichTextBox26.Text = resources.GetString("RichTextBox26.Text")
        '
        'GroupBox23
        '
        Me.GroupBox23.BackColor = System.Drawing.Color.White
        Me.GroupBox23.Controls.Add(Me.ll_chest_2_a)
        Me.GroupBox23.Controls.Add(Me.RichTextBox25)
        Me.GroupBox23.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox23.Location = New System.Drawing.Point(3, 71)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(767, 98)
        Me.GroupBox23.TabIndex = 94
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "2.   Clasped Hand Chest Stretch "
        '
        'll_chest_2_a
        '
        Me.ll_chest_2_a.AutoSize = True
        Me.ll_chest_2_a.Location = New System.Drawing.Point(8, 75)
        Me.ll_chest_2_a.Name = "ll_chest_2_a"
        Me.ll_chest_2_a.Size = New System.Drawing.Size(200, 13)
        Me.ll_chest_2_a.TabIndex = 6
        Me.ll_chest_2_a.TabStop = True
        Me.ll_chest_2_a.Text = "Clasped Hand Chest Stretch (Animation)"
        '
        'RichTextBox25
        '
        Me.RichTextBox25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox25.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox25.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox25.Name = "RichTextBox25"
        Me.RichTextBox25.Size = New System.Drawing.Size(761, 55)
        Me.RichTextBox25.TabIndex = 4
        Me.RichTextBox25.Text = resources.GetString("RichTextBox25.Text")
        '
        'GroupBox22
        '
        Me.GroupBox22.BackColor = System.Drawing.Color.White
        Me.GroupBox22.Controls.Add(Me.ll_chest_1_a)
        Me.GroupBox22.Controls.Add(Me.RichTextBox24)
        Me.GroupBox22.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox22.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(767, 68)
        Me.GroupBox22.TabIndex = 93
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "1.   Chest Stretch"
        '
        'll_chest_1_a
        '
        Me.ll_chest_1_a.AutoSize = True
        Me.ll_chest_1_a.Location = New System.Drawing.Point(8, 45)
        Me.ll_chest_1_a.Name = "ll_chest_1_a"
        Me.ll_chest_1_a.Size = New System.Drawing.Size(131, 13)
        Me.ll_chest_1_a.TabIndex = 11
        Me.ll_chest_1_a.TabStop = True
        Me.ll_chest_1_a.Text = "Chest Stretch (Animation)"
        '
        'RichTextBox24
        '
        Me.RichTextBox24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox24.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox24.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox24.Name = "RichTextBox24"
        Me.RichTextBox24.Size = New System.Drawing.Size(761, 26)
        Me.RichTextBox24.TabIndex = 10
        Me.RichTextBox24.Text = resources.GetString("RichTextBox24.Text")
        '
        'tp_glutes
        '
        Me.tp_glutes.Controls.Add(Me.GroupBox30)
        Me.tp_glutes.Controls.Add(Me.GroupBox29)
        Me.tp_glutes.Controls.Add(Me.GroupBox28)
        Me.tp_glutes.Controls.Add(Me.GroupBox27)
        Me.tp_glutes.Controls.Add(Me.GroupBox26)
        Me.tp_glutes.Controls.Add(Me.GroupBox25)
        Me.tp_glutes.Location = New System.Drawing.Point(4, 22)
        Me.tp_glutes.Name = "tp_glutes"
        Me.tp_glutes.Padding = New System.Windows.Forms.Padding(3)
        Me.tp_glutes.Size = New System.Drawing.Size(773, 588)
        Me.tp_glutes.TabIndex = 5
        Me.tp_glutes.Text = "Glutes"
        Me.tp_glutes.UseVisualStyleBackColor = True
        '
        'GroupBox30
        '
        Me.GroupBox30.BackColor = System.Drawing.Color.White
        Me.GroupBox30.Controls.Add(Me.ll_glutes_6_a)
        Me.GroupBox30.Controls.Add(Me.RichTextBox32)
        Me.GroupBox30.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox30.Location = New System.Drawing.Point(3, 448)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(767, 98)
        Me.GroupBox30.TabIndex = 99
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "6.   Single Hip Rotation"
        '
        'll_glutes_6_a
        '
        Me.ll_glutes_6_a.AutoSize = True
        Me.ll_glutes_6_a.Location = New System.Drawing.Point(8, 74)
        Me.ll_glutes_6_a.Name = "ll_glutes_6_a"
        Me.ll_glutes_6_a.Size = New System.Drawing.Size(155, 13)
        Me.ll_glutes_6_a.TabIndex = 6
        Me.ll_glutes_6_a.TabStop = True
        Me.ll_glutes_6_a.Text = "Single Hip Rotation (Animation)"
        '
        'RichTextBox32
        '
        Me.RichTextBox32.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox32.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox32.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox32.Name = "RichTextBox32"
        Me.RichTextBox32.Size = New System.Drawing.Size(761, 55)
        Me.RichTextBox32.TabIndex = 5
        Me.RichTextBox32.Text = resources.GetString("RichTextBox32.Text")
        '
        'GroupBox29
        '
        Me.GroupBox29.BackColor = System.Drawing.Color.White
        Me.GroupBox29.Controls.Add(Me.ll_glutes_5_a)
        Me.GroupBox29.Controls.Add(Me.RichTextBox31)
        Me.GroupBox29.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox29.Location = New System.Drawing.Point(3, 365)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(767, 83)
        Me.GroupBox29.TabIndex = 98
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "5.   Piriformis Stretch"
        '
        'll_glutes_5_a
        '
        Me.ll_glutes_5_a.AutoSize = True
        Me.ll_glutes_5_a.Location = New System.Drawing.Point(8, 61)
        Me.ll_glutes_5_a.Name = "ll_glutes_5_a"
        Me.ll_glutes_5_a.Size = New System.Drawing.Size(108, 13)
        Me.ll_glutes_5_a.TabIndex = 6
        Me.ll_glutes_5_a.TabStop = True
        Me.ll_glutes_5_a.Text = "Piriformis (Animation)"
        '
        'RichTextBox31
        '
        Me.RichTextBox31.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox31.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox31.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox31.Name = "RichTextBox31"
        Me.RichTextBox31.Size = New System.Drawing.Size(761, 41)
        Me.RichTextBox31.TabIndex = 4
        Me.RichTextBox31.Text = resources.GetString("RichTextBox31.Text")
        '
        'GroupBox28
        '
        Me.GroupBox28.BackColor = System.Drawing.Color.White
        Me.GroupBox28.Controls.Add(Me.ll_glutes_4_a)
        Me.GroupBox28.Controls.Add(Me.RichTextBox30)
        Me.GroupBox28.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox28.Location = New System.Drawing.Point(3, 267)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(767, 98)
        Me.GroupBox28.TabIndex = 97
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "4.   Hip Flexors"
        '
        'll_glutes_4_a
        '
        Me.ll_glutes_4_a.AutoSize = True
        Me.ll_glutes_4_a.Location = New System.Drawing.Point(8, 74)
        Me.ll_glutes_4_a.Name = "ll_glutes_4_a"
        Me.ll_glutes_4_a.Size = New System.Drawing.Size(118, 13)
        Me.ll_glutes_4_a.TabIndex = 6
        Me.ll_glutes_4_a.TabStop = True
        Me.ll_glutes_4_a.Text = "Hip Flexors (Animation)"
        '
        'RichTextBox30
        '
        Me.RichTextBox30.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox30.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox30.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox30.Name = "RichTextBox30"
        Me.RichTextBox30.Size = New System.Drawing.Size(761, 55)
        Me.RichTextBox30.TabIndex = 5
        Me.RichTextBox30.Text = resources.GetString("RichTextBox30.Text")
        '
        'GroupBox27
        '
        Me.GroupBox27.BackColor = System.Drawing.Color.White
        Me.GroupBox27.Controls.Add(Me.ll_glutes_3_a)
        Me.GroupBox27.Controls.Add(Me.RichTextBox29)
        Me.GroupBox27.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox27.Location = New System.Drawing.Point(3, 169)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(767, 98)
        Me.GroupBox27.TabIndex = 96
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "3.   Groin Stretch"
        '
        'll_glutes_3_a
        '
        Me.ll_glutes_3_a.AutoSize = True
        Me.ll_glutes_3_a.Location = New System.Drawing.Point(8, 75)
        Me.ll_glutes_3_a.Name = "ll_glutes_3_a"
        Me.ll_glutes_3_a.Size = New System.Drawing.Size(128, 13)
        Me.ll_glutes_3_a.TabIndex = 6
        Me.ll_glutes_3_a.TabStop = True
        Me.ll_glutes_3_a.Text = "Groin Stretch (Animation)"
        '
        'RichTextBox29
        '
        Me.RichTextBox29.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox29.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox29.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox29.Name = "RichTextBox29"
        Me.RichTextBox29.Size = New System.Drawing.Size(761, 55)
        Me.RichTextBox29.TabIndex = 4
        Me.RichTextBox29.Text = resources.GetString("RichTextBox29.Text")
        '
        'GroupBox26
        '
        Me.GroupBox26.BackColor = System.Drawing.Color.White
        Me.GroupBox26.Controls.Add(Me.ll_glutes_2_a)
        Me.GroupBox26.Controls.Add(Me.RichTextBox28)
        Me.GroupBox26.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox26.Location = New System.Drawing.Point(3, 71)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(767, 98)
        Me.GroupBox26.TabIndex = 95
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "2.   Glutes Stretch"
        '
        'll_glutes_2_a
        '
        Me.ll_glutes_2_a.AutoSize = True
        Me.ll_glutes_2_a.Location = New System.Drawing.Point(8, 75)
        Me.ll_glutes_2_a.Name = "ll_glutes_2_a"
        Me.ll_glutes_2_a.Size = New System.Drawing.Size(133, 13)
        Me.ll_glutes_2_a.TabIndex = 6
        Me.ll_glutes_2_a.TabStop = True
        Me.ll_glutes_2_a.Text = "Glutes Stretch (Animation)"
        '
        'RichTextBox28
        '
        Me.RichTextBox28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox28.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox28.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox28.Name = "RichTextBox28"
        Me.RichTextBox28.Size = New System.Drawing.Size(761, 55)
        Me.RichTextBox28.TabIndex = 4
        Me.RichTextBox28.Text = resources.GetString("RichTextBox28.Text")
        '
        'GroupBox25
        '
        Me.GroupBox25.BackColor = System.Drawing.Color.White
        Me.GroupBox25.Controls.Add(Me.ll_glutes_1_a)
        Me.GroupBox25.Controls.Add(Me.RichTextBox27)
        Me.GroupBox25.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox25.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(767, 68)
        Me.GroupBox25.TabIndex = 94
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "1.   Adductor Stretch"
        '
        'll_glutes_1_a
        '
        Me.ll_glutes_1_a.AutoSize = True
        Me.ll_glutes_1_a.Location = New System.Drawing.Point(8, 45)
        Me.ll_glutes_1_a.Name = "ll_glutes_1_a"
        Me.ll_glutes_1_a.Size = New System.Drawing.Size(147, 13)
        Me.ll_glutes_1_a.TabIndex = 11
        Me.ll_glutes_1_a.TabStop = True
        Me.ll_glutes_1_a.Text = "Adductor Stretch (Animation)"
        '
        'RichTextBox27
        '
        Me.RichTextBox27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox27.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox27.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox27.Name = "RichTextBox27"
        Me.RichTextBox27.Size = New System.Drawing.Size(761, 26)
        Me.RichTextBox27.TabIndex = 10
        Me.RichTextBox27.Text = resources.GetString("RichTextBox27.Text")
        '
        'tp_hamstrings
        '
        Me.tp_hamstrings.Controls.Add(Me.GroupBox33)
        Me.tp_hamstrings.Controls.Add(Me.GroupBox32)
        Me.tp_hamstrings.Controls.Add(Me.GroupBox31)
        Me.tp_hamstrings.Location = New System.Drawing.Point(4, 22)
        Me.tp_hamstrings.Name = "tp_hamstrings"
        Me.tp_hamstrings.Padding = New System.Windows.Forms.Padding(3)
        Me.tp_hamstrings.Size = New System.Drawing.Size(773, 588)
        Me.tp_hamstrings.TabIndex = 6
        Me.tp_hamstrings.Text = "Hamstrings"
        Me.tp_hamstrings.UseVisualStyleBackColor = True
        '
        'GroupBox33
        '
        Me.GroupBox33.BackColor = System.Drawing.Color.White
        Me.GroupBox33.Controls.Add(Me.ll_hamstrings_3_a)
        Me.GroupBox33.Controls.Add(Me.RichTextBox35)
        Me.GroupBox33.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox33.Location = New System.Drawing.Point(3, 199)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(767, 98)
        Me.GroupBox33.TabIndex = 97
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "3.   Standing Hamstring Stretch"
        '
        'll_hamstrings_3_a
        '
        Me.ll_hamstrings_3_a.AutoSize = True
        Me.ll_hamstrings_3_a.Location = New System.Drawing.Point(8, 75)
        Me.ll_hamstrings_3_a.Name = "ll_hamstrings_3_a"
        Me.ll_hamstrings_3_a.Size = New System.Drawing.Size(196, 13)
        Me.ll_hamstrings_3_a.TabIndex = 6
        Me.ll_hamstrings_3_a.TabStop = True
        Me.ll_hamstrings_3_a.Text = "Standing Hamstring Stretch (Animation)"
        '
        'RichTextBox35
        '
        Me.RichTextBox35.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox35.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox35.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox35.Name = "RichTextBox35"
        Me.RichTextBox35.Size = New System.Drawing.Size(761, 55)
        Me.RichTextBox35.TabIndex = 4
        Me.RichTextBox35.Text = resources.GetString("RichTextBox35.Text")
        '
        'GroupBox32
        '
        Me.GroupBox32.BackColor = System.Drawing.Color.White
        Me.GroupBox32.Controls.Add(Me.ll_hamstrings_2_a)
        Me.GroupBox32.Controls.Add(Me.RichTextBox34)
        Me.GroupBox32.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox32.Location = New System.Drawing.Point(3, 86)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(767, 113)
        Me.GroupBox32.TabIndex = 96
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "2.   Seated Hamstring Stretch"
        '
        'll_hamstrings_2_a
        '
        Me.ll_hamstrings_2_a.AutoSize = True
        Me.ll_hamstrings_2_a.Location = New System.Drawing.Point(8, 89)
        Me.ll_hamstrings_2_a.Name = "ll_hamstrings_2_a"
        Me.ll_hamstrings_2_a.Size = New System.Drawing.Size(188, 13)
        Me.ll_hamstrings_2_a.TabIndex = 6
        Me.ll_hamstrings_2_a.TabStop = True
        Me.ll_hamstrings_2_a.Text = "Seated Hamstring Stretch (Animation)"
        '
        'RichTextBox34
        '
        Me.RichTextBox34.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox34.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox34.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox34.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox34.Name = "RichTextBox34"
        Me.RichTextBox34.Size = New System.Drawing.Size(761, 69)
        Me.RichTextBox34.TabIndex = 4
        Me.RichTextBox34.Text = resources.GetString("RichTextBox34.Text")
        '
        'GroupBox31
        '
        Me.GroupBox31.BackColor = System.Drawing.Color.White
        Me.GroupBox31.Controls.Add(Me.ll_hamstrings_1_a)
        Me.GroupBox31.Controls.Add(Me.RichTextBox33)
        Me.GroupBox31.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox31.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(767, 83)
        Me.GroupBox31.TabIndex = 95
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "1.   Lying Hamstring Stretch"
        '
        'll_hamstrings_1_a
        '
        Me.ll_hamstrings_1_a.AutoSize = True
        Me.ll_hamstrings_1_a.Location = New System.Drawing.Point(8, 61)
        Me.ll_hamstrings_1_a.Name = "ll_hamstrings_1_a"
        Me.ll_hamstrings_1_a.Size = New System.Drawing.Size(179, 13)
        Me.ll_hamstrings_1_a.TabIndex = 6
        Me.ll_hamstrings_1_a.TabStop = True
        Me.ll_hamstrings_1_a.Text = "Lying Hamstring Stretch (Animation)"
        '
        'RichTextBox33
        '
        Me.RichTextBox33.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox33.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox33.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox33.Name = "RichTextBox33"
        Me.RichTextBox33.Size = New System.Drawing.Size(761, 41)
        Me.RichTextBox33.TabIndex = 4
        Me.RichTextBox33.Text = resources.GetString("RichTextBox33.Text")
        '
        'tp_neck
        '
        Me.tp_neck.Controls.Add(Me.GroupBox36)
        Me.tp_neck.Controls.Add(Me.GroupBox34)
        Me.tp_neck.Controls.Add(Me.GroupBox35)
        Me.tp_neck.Location = New System.Drawing.Point(4, 22)
        Me.tp_neck.Name = "tp_neck"
        Me.tp_neck.Padding = New System.Windows.Forms.Padding(3)
        Me.tp_neck.Size = New System.Drawing.Size(773, 588)
        Me.tp_neck.TabIndex = 7
        Me.tp_neck.Text = "Neck"
        Me.tp_neck.UseVisualStyleBackColor = True
        '
        'GroupBox36
        '
        Me.GroupBox36.BackColor = System.Drawing.Color.White
        Me.GroupBox36.Controls.Add(Me.ll_neck_3_a)
        Me.GroupBox36.Controls.Add(Me.RichTextBox38)
        Me.GroupBox36.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox36.Location = New System.Drawing.Point(3, 169)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(767, 68)
        Me.GroupBox36.TabIndex = 99
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "3.   Neck Stretch "
        '
        'll_neck_3_a
        '
        Me.ll_neck_3_a.AutoSize = True
        Me.ll_neck_3_a.Location = New System.Drawing.Point(8, 45)
        Me.ll_neck_3_a.Name = "ll_neck_3_a"
        Me.ll_neck_3_a.Size = New System.Drawing.Size(126, 13)
        Me.ll_neck_3_a.TabIndex = 11
        Me.ll_neck_3_a.TabStop = True
        Me.ll_neck_3_a.Text = "Neck Stretch (Animation)"
        '
        'RichTextBox38
        '
        Me.RichTextBox38.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox38.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox38.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox38.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox38.Name = "RichTextBox38"
        Me.RichTextBox38.Size = New System.Drawing.Size(761, 26)
        Me.RichTextBox38.TabIndex = 10
        Me.RichTextBox38.Text = resources.GetString("RichTextBox38.Text")
        '
        'GroupBox34
        '
        Me.GroupBox34.BackColor = System.Drawing.Color.White
        Me.GroupBox34.Controls.Add(Me.ll_neck_2_a)
        Me.GroupBox34.Controls.Add(Me.RichTextBox36)
        Me.GroupBox34.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox34.Location = New System.Drawing.Point(3, 86)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(767, 83)
        Me.GroupBox34.TabIndex = 98
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "2.   Ear-to-Shoulder Neck Stretch"
        '
        'll_neck_2_a
        '
        Me.ll_neck_2_a.AutoSize = True
        Me.ll_neck_2_a.Location = New System.Drawing.Point(8, 61)
        Me.ll_neck_2_a.Name = "ll_neck_2_a"
        Me.ll_neck_2_a.Size = New System.Drawing.Size(205, 13)
        Me.ll_neck_2_a.TabIndex = 6
        Me.ll_neck_2_a.TabStop = True
        Me.ll_neck_2_a.Text = "Ear-to-Shoulder Neck Stretch (Animation)"
        '
        'RichTextBox36
        '
        Me.RichTextBox36.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox36.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox36.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox36.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox36.Name = "RichTextBox36"
        Me.RichTextBox36.Size = New System.Drawing.Size(761, 41)
        Me.RichTextBox36.TabIndex = 4
        Me.RichTextBox36.Text = resources.GetString("RichTextBox36.Text")
        '
        'GroupBox35
        '
        Me.GroupBox35.BackColor = System.Drawing.Color.White
        Me.GroupBox35.Controls.Add(Me.ll_neck_1_a)
        Me.GroupBox35.Controls.Add(Me.RichTextBox37)
        Me.GroupBox35.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox35.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(767, 83)
        Me.GroupBox35.TabIndex = 97
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "1.   Chin-to-Chest Neck Stretch"
        '
        'll_neck_1_a
        '
        Me.ll_neck_1_a.AutoSize = True
        Me.ll_neck_1_a.Location = New System.Drawing.Point(8, 61)
        Me.ll_neck_1_a.Name = "ll_neck_1_a"
        Me.ll_neck_1_a.Size = New System.Drawing.Size(196, 13)
        Me.ll_neck_1_a.TabIndex = 6
        Me.ll_neck_1_a.TabStop = True
        Me.ll_neck_1_a.Text = "Chin-to-Chest Neck Stretch (Animation)"
        '
        'RichTextBox37
        '
        Me.RichTextBox37.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox37.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox37.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox37.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox37.Name = "RichTextBox37"
        Me.RichTextBox37.Size = New System.Drawing.Size(761, 41)
        Me.RichTextBox37.TabIndex = 4
        Me.RichTextBox37.Text = resources.GetString("RichTextBox37.Text")
        '
        'tp_quadriceps
        '
        Me.tp_quadriceps.Controls.Add(Me.GroupBox39)
        Me.tp_quadriceps.Controls.Add(Me.GroupBox38)
        Me.tp_quadriceps.Controls.Add(Me.GroupBox37)
        Me.tp_quadriceps.Location = New System.Drawing.Point(4, 22)
        Me.tp_quadriceps.Name = "tp_quadriceps"
        Me.tp_quadriceps.Padding = New System.Windows.Forms.Padding(3)
        Me.tp_quadriceps.Size = New System.Drawing.Size(773, 588)
        Me.tp_quadriceps.TabIndex = 8
        Me.tp_quadriceps.Text = "Quadriceps"
        Me.tp_quadriceps.UseVisualStyleBackColor = True
        '
        'GroupBox39
        '
        Me.GroupBox39.BackColor = System.Drawing.Color.White
        Me.GroupBox39.Controls.Add(Me.ll_quadriceps_3_a)
        Me.GroupBox39.Controls.Add(Me.RichTextBox41)
        Me.GroupBox39.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox39.Location = New System.Drawing.Point(3, 184)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(767, 113)
        Me.GroupBox39.TabIndex = 102
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "3.   Standing Quadriceps Stretch "
        '
        'll_quadriceps_3_a
        '
        Me.ll_quadriceps_3_a.AutoSize = True
        Me.ll_quadriceps_3_a.Location = New System.Drawing.Point(8, 89)
        Me.ll_quadriceps_3_a.Name = "ll_quadriceps_3_a"
        Me.ll_quadriceps_3_a.Size = New System.Drawing.Size(202, 13)
        Me.ll_quadriceps_3_a.TabIndex = 6
        Me.ll_quadriceps_3_a.TabStop = True
        Me.ll_quadriceps_3_a.Text = "Standing Quadriceps Stretch (Animation)"
        '
        'RichTextBox41
        '
        Me.RichTextBox41.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox41.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox41.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox41.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox41.Name = "RichTextBox41"
        Me.RichTextBox41.Size = New System.Drawing.Size(761, 69)
        Me.RichTextBox41.TabIndex = 5
        Me.RichTextBox41.Text = resources.GetString("RichTextBox41.Text")
        '
        'GroupBox38
        '
        Me.GroupBox38.BackColor = System.Drawing.Color.White
        Me.GroupBox38.Controls.Add(Me.ll_quadriceps_2_a)
        Me.GroupBox38.Controls.Add(Me.RichTextBox40)
        Me.GroupBox38.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox38.Location = New System.Drawing.Point(3, 86)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(767, 98)
        Me.GroupBox38.TabIndex = 101
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "2.   Lying Quadriceps Stretch"
        '
        'll_quadriceps_2_a
        '
        Me.ll_quadriceps_2_a.AutoSize = True
        Me.ll_quadriceps_2_a.Location = New System.Drawing.Point(8, 75)
        Me.ll_quadriceps_2_a.Name = "ll_quadriceps_2_a"
        Me.ll_quadriceps_2_a.Size = New System.Drawing.Size(185, 13)
        Me.ll_quadriceps_2_a.TabIndex = 6
        Me.ll_quadriceps_2_a.TabStop = True
        Me.ll_quadriceps_2_a.Text = "Lying Quadriceps Stretch (Animation)"
        '
        'RichTextBox40
        '
        Me.RichTextBox40.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox40.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox40.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox40.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox40.Name = "RichTextBox40"
        Me.RichTextBox40.Size = New System.Drawing.Size(761, 55)
        Me.RichTextBox40.TabIndex = 4
        Me.RichTextBox40.Text = resources.GetString("RichTextBox40.Text")
        '
        'GroupBox37
        '
        Me.GroupBox37.BackColor = System.Drawing.Color.White
        Me.GroupBox37.Controls.Add(Me.ll_quadriceps_1_a)
        Me.GroupBox37.Controls.Add(Me.RichTextBox39)
        Me.GroupBox37.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox37.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(767, 83)
        Me.GroupBox37.TabIndex = 100
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "1.   Kneeling Quadriceps Stretch"
        '
        'll_quadriceps_1_a
        '
        Me.ll_quadriceps_1_a.AutoSize = True
        Me.ll_quadriceps_1_a.Location = New System.Drawing.Point(8, 59)
        Me.ll_quadriceps_1_a.Name = "ll_quadriceps_1_a"
        Me.ll_quadriceps_1_a.Size = New System.Drawing.Size(200, 13)
        Me.ll_quadriceps_1_a.TabIndex = 11
        Me.ll_quadriceps_1_a.TabStop = True
        Me.ll_quadriceps_1_a.Text = "Kneeling Quadriceps Stretch (Animation)"
        '
        'RichTextBox39
        '
        Me.RichTextBox39.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox39.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox39.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox39.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox39.Name = "RichTextBox39"
        Me.RichTextBox39.Size = New System.Drawing.Size(761, 40)
        Me.RichTextBox39.TabIndex = 10
        Me.RichTextBox39.Text = resources.GetString("RichTextBox39.Text")
        '
        'tp_shoulders
        '
        Me.tp_shoulders.Controls.Add(Me.GroupBox42)
        Me.tp_shoulders.Controls.Add(Me.GroupBox41)
        Me.tp_shoulders.Controls.Add(Me.GroupBox40)
        Me.tp_shoulders.Location = New System.Drawing.Point(4, 22)
        Me.tp_shoulders.Name = "tp_shoulders"
        Me.tp_shoulders.Padding = New System.Windows.Forms.Padding(3)
        Me.tp_shoulders.Size = New System.Drawing.Size(773, 588)
        Me.tp_shoulders.TabIndex = 9
        Me.tp_shoulders.Text = "Shoulders"
        Me.tp_shoulders.UseVisualStyleBackColor = True
        '
        'GroupBox42
        '
        Me.GroupBox42.BackColor = System.Drawing.Color.White
        Me.GroupBox42.Controls.Add(Me.ll_shoulders_3_a)
        Me.GroupBox42.Controls.Add(Me.RichTextBox44)
        Me.GroupBox42.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox42.Location = New System.Drawing.Point(3, 169)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Size = New System.Drawing.Size(767, 98)
        Me.GroupBox42.TabIndex = 104
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = "3.   Straight Arm Shoulder Stretch "
        '
        'll_shoulders_3_a
        '
        Me.ll_shoulders_3_a.AutoSize = True
        Me.ll_shoulders_3_a.Location = New System.Drawing.Point(8, 74)
        Me.ll_shoulders_3_a.Name = "ll_shoulders_3_a"
        Me.ll_shoulders_3_a.Size = New System.Drawing.Size(208, 13)
        Me.ll_shoulders_3_a.TabIndex = 6
        Me.ll_shoulders_3_a.TabStop = True
        Me.ll_shoulders_3_a.Text = "Straight Arm Shoulder Stretch (Animation)"
        '
        'RichTextBox44
        '
        Me.RichTextBox44.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox44.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox44.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox44.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox44.Name = "RichTextBox44"
        Me.RichTextBox44.Size = New System.Drawing.Size(761, 55)
        Me.RichTextBox44.TabIndex = 5
        Me.RichTextBox44.Text = resources.GetString("RichTextBox44.Text")
        '
        'GroupBox41
        '
        Me.GroupBox41.BackColor = System.Drawing.Color.White
        Me.GroupBox41.Controls.Add(Me.ll_shoulders_2_a)
        Me.GroupBox41.Controls.Add(Me.RichTextBox43)
        Me.GroupBox41.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox41.Location = New System.Drawing.Point(3, 71)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(767, 98)
        Me.GroupBox41.TabIndex = 103
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "2.   Shoulder Rotation"
        '
        'll_shoulders_2_a
        '
        Me.ll_shoulders_2_a.AutoSize = True
        Me.ll_shoulders_2_a.Location = New System.Drawing.Point(8, 74)
        Me.ll_shoulders_2_a.Name = "ll_shoulders_2_a"
        Me.ll_shoulders_2_a.Size = New System.Drawing.Size(151, 13)
        Me.ll_shoulders_2_a.TabIndex = 6
        Me.ll_shoulders_2_a.TabStop = True
        Me.ll_shoulders_2_a.Text = "Shoulder Rotation (Animation)"
        '
        'RichTextBox43
        '
        Me.RichTextBox43.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox43.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox43.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox43.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox43.Name = "RichTextBox43"
        Me.RichTextBox43.Size = New System.Drawing.Size(761, 55)
        Me.RichTextBox43.TabIndex = 5
        Me.RichTextBox43.Text = resources.GetString("RichTextBox43.Text")
        '
        'GroupBox40
        '
        Me.GroupBox40.BackColor = System.Drawing.Color.White
        Me.GroupBox40.Controls.Add(Me.ll_shoulders_1_a)
        Me.GroupBox40.Controls.Add(Me.RichTextBox42)
        Me.GroupBox40.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox40.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(767, 68)
        Me.GroupBox40.TabIndex = 101
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "1.   External Rotator"
        '
        'll_shoulders_1_a
        '
        Me.ll_shoulders_1_a.AutoSize = True
        Me.ll_shoulders_1_a.Location = New System.Drawing.Point(8, 45)
        Me.ll_shoulders_1_a.Name = "ll_shoulders_1_a"
        Me.ll_shoulders_1_a.Size = New System.Drawing.Size(145, 13)
        Me.ll_shoulders_1_a.TabIndex = 11
        Me.ll_shoulders_1_a.TabStop = True
        Me.ll_shoulders_1_a.Text = "External Rotator (Animation)"
        '
        'RichTextBox42
        '
        Me.RichTextBox42.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox42.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox42.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox42.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox42.Name = "RichTextBox42"
        Me.RichTextBox42.Size = New System.Drawing.Size(761, 26)
        Me.RichTextBox42.TabIndex = 10
        Me.RichTextBox42.Text = resources.GetString("RichTextBox42.Text")
        '
        'tp_stretch_tips
        '
        Me.tp_stretch_tips.Controls.Add(Me.wb_stretch_tips)
        Me.tp_stretch_tips.Location = New System.Drawing.Point(4, 22)
        Me.tp_stretch_tips.Name = "tp_stretch_tips"
        Me.tp_stretch_tips.Padding = New System.Windows.Forms.Padding(3)
        Me.tp_stretch_tips.Size = New System.Drawing.Size(773, 588)
        Me.tp_stretch_tips.TabIndex = 10
        Me.tp_stretch_tips.Text = "Stretch Tips"
        Me.tp_stretch_tips.UseVisualStyleBackColor = True
        '
        'wb_stretch_tips
        '
        Me.wb_stretch_tips.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wb_stretch_tips.Location = New System.Drawing.Point(3, 3)
        Me.wb_stretch_tips.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wb_stretch_tips.Name = "wb_stretch_tips"
        Me.wb_stretch_tips.Size = New System.Drawing.Size(767, 582)
        Me.wb_stretch_tips.TabIndex = 0
        '
        'tp_triceps
        '
        Me.tp_triceps.Controls.Add(Me.GroupBox45)
        Me.tp_triceps.Controls.Add(Me.GroupBox44)
        Me.tp_triceps.Controls.Add(Me.GroupBox43)
        Me.tp_triceps.Location = New System.Drawing.Point(4, 22)
        Me.tp_triceps.Name = "tp_triceps"
        Me.tp_triceps.Padding = New System.Windows.Forms.Padding(3)
        Me.tp_triceps.Size = New System.Drawing.Size(773, 588)
        Me.tp_triceps.TabIndex = 11
        Me.tp_triceps.Text = "Triceps"
        Me.tp_triceps.UseVisualStyleBackColor = True
        '
        'GroupBox45
        '
        Me.GroupBox45.BackColor = System.Drawing.Color.White
        Me.GroupBox45.Controls.Add(Me.ll_triceps_3_a)
        Me.GroupBox45.Controls.Add(Me.RichTextBox47)
        Me.GroupBox45.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox45.Location = New System.Drawing.Point(3, 214)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Size = New System.Drawing.Size(767, 98)
        Me.GroupBox45.TabIndex = 104
        Me.GroupBox45.TabStop = False
        Me.GroupBox45.Text = "3.   Tricep Stretch "
        '
        'll_triceps_3_a
        '
        Me.ll_triceps_3_a.AutoSize = True
        Me.ll_triceps_3_a.Location = New System.Drawing.Point(8, 75)
        Me.ll_triceps_3_a.Name = "ll_triceps_3_a"
        Me.ll_triceps_3_a.Size = New System.Drawing.Size(132, 13)
        Me.ll_triceps_3_a.TabIndex = 6
        Me.ll_triceps_3_a.TabStop = True
        Me.ll_triceps_3_a.Text = "Tricep Stretch (Animation)"
        '
        'RichTextBox47
        '
        Me.RichTextBox47.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox47.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox47.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox47.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox47.Name = "RichTextBox47"
        Me.RichTextBox47.Size = New System.Drawing.Size(761, 55)
        Me.RichTextBox47.TabIndex = 4
        Me.RichTextBox47.Text = resources.GetString("RichTextBox47.Text")
        '
        'GroupBox44
        '
        Me.GroupBox44.BackColor = System.Drawing.Color.White
        Me.GroupBox44.Controls.Add(Me.ll_triceps_2_a)
        Me.GroupBox44.Controls.Add(Me.RichTextBox46)
        Me.GroupBox44.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox44.Location = New System.Drawing.Point(3, 86)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Size = New System.Drawing.Size(767, 128)
        Me.GroupBox44.TabIndex = 103
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "2.   Tricep Rope / Towel Stretch "
        '
        'll_triceps_2_a
        '
        Me.ll_triceps_2_a.AutoSize = True
        Me.ll_triceps_2_a.Location = New System.Drawing.Point(8, 103)
        Me.ll_triceps_2_a.Name = "ll_triceps_2_a"
        Me.ll_triceps_2_a.Size = New System.Drawing.Size(198, 13)
        Me.ll_triceps_2_a.TabIndex = 6
        Me.ll_triceps_2_a.TabStop = True
        Me.ll_triceps_2_a.Text = "Tricep Rope / Towel Stretch (Animation)"
        '
        'RichTextBox46
        '
        Me.RichTextBox46.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox46.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox46.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox46.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox46.Name = "RichTextBox46"
        Me.RichTextBox46.Size = New System.Drawing.Size(761, 83)
        Me.RichTextBox46.TabIndex = 5
        Me.RichTextBox46.Text = resources.GetString("RichTextBox46.Text")
        '
        'GroupBox43
        '
        Me.GroupBox43.BackColor = System.Drawing.Color.White
        Me.GroupBox43.Controls.Add(Me.ll_triceps_1_a)
        Me.GroupBox43.Controls.Add(Me.RichTextBox45)
        Me.GroupBox43.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox43.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(767, 83)
        Me.GroupBox43.TabIndex = 98
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = "1.   Tricep Overhead Stretch "
        '
        'll_triceps_1_a
        '
        Me.ll_triceps_1_a.AutoSize = True
        Me.ll_triceps_1_a.Location = New System.Drawing.Point(8, 61)
        Me.ll_triceps_1_a.Name = "ll_triceps_1_a"
        Me.ll_triceps_1_a.Size = New System.Drawing.Size(183, 13)
        Me.ll_triceps_1_a.TabIndex = 6
        Me.ll_triceps_1_a.TabStop = True
        Me.ll_triceps_1_a.Text = "Tricep Overhead Stretch (Animation)"
        '
        'RichTextBox45
        '
        Me.RichTextBox45.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox45.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox45.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox45.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox45.Name = "RichTextBox45"
        Me.RichTextBox45.Size = New System.Drawing.Size(761, 41)
        Me.RichTextBox45.TabIndex = 4
        Me.RichTextBox45.Text = resources.GetString("RichTextBox45.Text")
        '
        'tp_trunk
        '
        Me.tp_trunk.Controls.Add(Me.GroupBox48)
        Me.tp_trunk.Controls.Add(Me.GroupBox47)
        Me.tp_trunk.Controls.Add(Me.GroupBox46)
        Me.tp_trunk.Location = New System.Drawing.Point(4, 22)
        Me.tp_trunk.Name = "tp_trunk"
        Me.tp_trunk.Padding = New System.Windows.Forms.Padding(3)
        Me.tp_trunk.Size = New System.Drawing.Size(773, 588)
        Me.tp_trunk.TabIndex = 12
        Me.tp_trunk.Text = "Trunk"
        Me.tp_trunk.UseVisualStyleBackColor = True
        '
        'GroupBox48
        '
        Me.GroupBox48.BackColor = System.Drawing.Color.White
        Me.GroupBox48.Controls.Add(Me.ll_trunk_3_a)
        Me.GroupBox48.Controls.Add(Me.RichTextBox50)
        Me.GroupBox48.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox48.Location = New System.Drawing.Point(3, 184)
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.Size = New System.Drawing.Size(767, 98)
        Me.GroupBox48.TabIndex = 106
        Me.GroupBox48.TabStop = False
        Me.GroupBox48.Text = "3.   Side Bends"
        '
        'll_trunk_3_a
        '
        Me.ll_trunk_3_a.AutoSize = True
        Me.ll_trunk_3_a.Location = New System.Drawing.Point(8, 75)
        Me.ll_trunk_3_a.Name = "ll_trunk_3_a"
        Me.ll_trunk_3_a.Size = New System.Drawing.Size(117, 13)
        Me.ll_trunk_3_a.TabIndex = 6
        Me.ll_trunk_3_a.TabStop = True
        Me.ll_trunk_3_a.Text = "Side Bends (Animation)"
        '
        'RichTextBox50
        '
        Me.RichTextBox50.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox50.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox50.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox50.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox50.Name = "RichTextBox50"
        Me.RichTextBox50.Size = New System.Drawing.Size(761, 55)
        Me.RichTextBox50.TabIndex = 4
        Me.RichTextBox50.Text = resources.GetString("RichTextBox50.Text")
        '
        'GroupBox47
        '
        Me.GroupBox47.BackColor = System.Drawing.Color.White
        Me.GroupBox47.Controls.Add(Me.ll_trunk_2_a)
        Me.GroupBox47.Controls.Add(Me.RichTextBox49)
        Me.GroupBox47.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox47.Location = New System.Drawing.Point(3, 101)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.Size = New System.Drawing.Size(767, 83)
        Me.GroupBox47.TabIndex = 105
        Me.GroupBox47.TabStop = False
        Me.GroupBox47.Text = "2.   Seated Side Twist"
        '
        'll_trunk_2_a
        '
        Me.ll_trunk_2_a.AutoSize = True
        Me.ll_trunk_2_a.Location = New System.Drawing.Point(8, 61)
        Me.ll_trunk_2_a.Name = "ll_trunk_2_a"
        Me.ll_trunk_2_a.Size = New System.Drawing.Size(150, 13)
        Me.ll_trunk_2_a.TabIndex = 6
        Me.ll_trunk_2_a.TabStop = True
        Me.ll_trunk_2_a.Text = "Seated Side Twist (Animation)"
        '
        'RichTextBox49
        '
        Me.RichTextBox49.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox49.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox49.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox49.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox49.Name = "RichTextBox49"
        Me.RichTextBox49.Size = New System.Drawing.Size(761, 41)
        Me.RichTextBox49.TabIndex = 4
        Me.RichTextBox49.Text = resources.GetString("RichTextBox49.Text")
        '
        'GroupBox46
        '
        Me.GroupBox46.BackColor = System.Drawing.Color.White
        Me.GroupBox46.Controls.Add(Me.ll_trunk_1_a)
        Me.GroupBox46.Controls.Add(Me.RichTextBox48)
        Me.GroupBox46.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox46.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Size = New System.Drawing.Size(767, 98)
        Me.GroupBox46.TabIndex = 104
        Me.GroupBox46.TabStop = False
        Me.GroupBox46.Text = "1.   Lat / Lower Back"
        '
        'll_trunk_1_a
        '
        Me.ll_trunk_1_a.AutoSize = True
        Me.ll_trunk_1_a.Location = New System.Drawing.Point(8, 74)
        Me.ll_trunk_1_a.Name = "ll_trunk_1_a"
        Me.ll_trunk_1_a.Size = New System.Drawing.Size(144, 13)
        Me.ll_trunk_1_a.TabIndex = 6
        Me.ll_trunk_1_a.TabStop = True
        Me.ll_trunk_1_a.Text = "Lat / Lower Back (Animation)"
        '
        'RichTextBox48
        '
        Me.RichTextBox48.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox48.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox48.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox48.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox48.Name = "RichTextBox48"
        Me.RichTextBox48.Size = New System.Drawing.Size(761, 55)
        Me.RichTextBox48.TabIndex = 5
        Me.RichTextBox48.Text = resources.GetString("RichTextBox48.Text")
        '
        'tp_wrists_ankles
        '
        Me.tp_wrists_ankles.Controls.Add(Me.GroupBox51)
        Me.tp_wrists_ankles.Controls.Add(Me.GroupBox50)
        Me.tp_wrists_ankles.Controls.Add(Me.GroupBox49)
        Me.tp_wrists_ankles.Location = New System.Drawing.Point(4, 22)
        Me.tp_wrists_ankles.Name = "tp_wrists_ankles"
        Me.tp_wrists_ankles.Padding = New System.Windows.Forms.Padding(3)
        Me.tp_wrists_ankles.Size = New System.Drawing.Size(773, 588)
        Me.tp_wrists_ankles.TabIndex = 13
        Me.tp_wrists_ankles.Text = "Wrists & Ankles"
        Me.tp_wrists_ankles.UseVisualStyleBackColor = True
        '
        'GroupBox51
        '
        Me.GroupBox51.BackColor = System.Drawing.Color.White
        Me.GroupBox51.Controls.Add(Me.ll_wrists_ankles_3_a)
        Me.GroupBox51.Controls.Add(Me.RichTextBox53)
        Me.GroupBox51.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox51.Location = New System.Drawing.Point(3, 169)
        Me.GroupBox51.Name = "GroupBox51"
        Me.GroupBox51.Size = New System.Drawing.Size(767, 98)
        Me.GroupBox51.TabIndex = 107
        Me.GroupBox51.TabStop = False
        Me.GroupBox51.Text = "3.   Wrist Stretch "
        '
        'll_wrists_ankles_3_a
        '
        Me.ll_wrists_ankles_3_a.AutoSize = True
        Me.ll_wrists_ankles_3_a.Location = New System.Drawing.Point(8, 74)
        Me.ll_wrists_ankles_3_a.Name = "ll_wrists_ankles_3_a"
        Me.ll_wrists_ankles_3_a.Size = New System.Drawing.Size(128, 13)
        Me.ll_wrists_ankles_3_a.TabIndex = 6
        Me.ll_wrists_ankles_3_a.TabStop = True
        Me.ll_wrists_ankles_3_a.Text = "Wrist Stretch (Animation)"
        '
        'RichTextBox53
        '
        Me.RichTextBox53.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox53.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox53.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox53.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox53.Name = "RichTextBox53"
        Me.RichTextBox53.Size = New System.Drawing.Size(761, 55)
        Me.RichTextBox53.TabIndex = 4
        Me.RichTextBox53.Text = resources.GetString("RichTextBox53.Text")
        '
        'GroupBox50
        '
        Me.GroupBox50.BackColor = System.Drawing.Color.White
        Me.GroupBox50.Controls.Add(Me.ll_wrists_ankles_2_a)
        Me.GroupBox50.Controls.Add(Me.RichTextBox52)
        Me.GroupBox50.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox50.Location = New System.Drawing.Point(3, 101)
        Me.GroupBox50.Name = "GroupBox50"
        Me.GroupBox50.Size = New System.Drawing.Size(767, 68)
        Me.GroupBox50.TabIndex = 106
        Me.GroupBox50.TabStop = False
        Me.GroupBox50.Text = "2.   Wrists and Arms "
        '
        'll_wrists_ankles_2_a
        '
        Me.ll_wrists_ankles_2_a.AutoSize = True
        Me.ll_wrists_ankles_2_a.Location = New System.Drawing.Point(8, 45)
        Me.ll_wrists_ankles_2_a.Name = "ll_wrists_ankles_2_a"
        Me.ll_wrists_ankles_2_a.Size = New System.Drawing.Size(143, 13)
        Me.ll_wrists_ankles_2_a.TabIndex = 11
        Me.ll_wrists_ankles_2_a.TabStop = True
        Me.ll_wrists_ankles_2_a.Text = "Wrists and Arms (Animation)"
        '
        'RichTextBox52
        '
        Me.RichTextBox52.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox52.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox52.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox52.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox52.Name = "RichTextBox52"
        Me.RichTextBox52.Size = New System.Drawing.Size(761, 26)
        Me.RichTextBox52.TabIndex = 10
        Me.RichTextBox52.Text = resources.GetString("RichTextBox52.Text")
        '
        'GroupBox49
        '
        Me.GroupBox49.BackColor = System.Drawing.Color.White
        Me.GroupBox49.Controls.Add(Me.ll_wrists_ankles_1_a)
        Me.GroupBox49.Controls.Add(Me.RichTextBox51)
        Me.GroupBox49.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox49.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox49.Name = "GroupBox49"
        Me.GroupBox49.Size = New System.Drawing.Size(767, 98)
        Me.GroupBox49.TabIndex = 105
        Me.GroupBox49.TabStop = False
        Me.GroupBox49.Text = "1.   Ankle Stretch"
        '
        'll_wrists_ankles_1_a
        '
        Me.ll_wrists_ankles_1_a.AutoSize = True
        Me.ll_wrists_ankles_1_a.Location = New System.Drawing.Point(8, 74)
        Me.ll_wrists_ankles_1_a.Name = "ll_wrists_ankles_1_a"
        Me.ll_wrists_ankles_1_a.Size = New System.Drawing.Size(129, 13)
        Me.ll_wrists_ankles_1_a.TabIndex = 6
        Me.ll_wrists_ankles_1_a.TabStop = True
        Me.ll_wrists_ankles_1_a.Text = "Ankle Stretch (Animation)"
        '
        'RichTextBox51
        '
        Me.RichTextBox51.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox51.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox51.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox51.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox51.Name = "RichTextBox51"
        Me.RichTextBox51.Size = New System.Drawing.Size(761, 55)
        Me.RichTextBox51.TabIndex = 5
        Me.RichTextBox51.Text = resources.GetString("RichTextBox51.Text")
        '
        'tp_cardio
        '
        Me.tp_cardio.Controls.Add(Me.pnl_cardio)
        Me.tp_cardio.Location = New System.Drawing.Point(4, 22)
        Me.tp_cardio.Name = "tp_cardio"
        Me.tp_cardio.Padding = New System.Windows.Forms.Padding(3)
        Me.tp_cardio.Size = New System.Drawing.Size(773, 588)
        Me.tp_cardio.TabIndex = 1
        Me.tp_cardio.Text = "Cardio"
        Me.tp_cardio.UseVisualStyleBackColor = True
        '
        'pnl_cardio
        '
        Me.pnl_cardio.AutoScroll = True
        Me.pnl_cardio.Controls.Add(Me.GroupBox5)
        Me.pnl_cardio.Controls.Add(Me.GroupBox6)
        Me.pnl_cardio.Controls.Add(Me.GroupBox3)
        Me.pnl_cardio.Controls.Add(Me.GroupBox4)
        Me.pnl_cardio.Controls.Add(Me.GroupBox2)
        Me.pnl_cardio.Controls.Add(Me.GroupBox1)
        Me.pnl_cardio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_cardio.Location = New System.Drawing.Point(3, 3)
        Me.pnl_cardio.Name = "pnl_cardio"
        Me.pnl_cardio.Size = New System.Drawing.Size(767, 582)
        Me.pnl_cardio.TabIndex = 0
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.White
        Me.GroupBox5.Controls.Add(Me.RichTextBox7)
        Me.GroupBox5.Controls.Add(Me.ll_cardion_6_a)
        Me.GroupBox5.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(0, 802)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(750, 193)
        Me.GroupBox5.TabIndex = 88
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "6.   Treadmill"
        '
        'RichTextBox7
        '
        Me.RichTextBox7.BackColor = System.Drawing.Color.White
        Me.RichTextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox7.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox7.Location = New System.Drawing.Point(3, 16)
        Me.RichTextBox7.Name = "RichTextBox7"
        Me.RichTextBox7.Size = New System.Drawing.Size(744, 149)
        Me.RichTextBox7.TabIndex = 6
        Me.RichTextBox7.Text = resources.GetString("RichTextBox7.Text")
        '
        'll_cardion_6_a
        '
        Me.ll_cardion_6_a.AutoSize = True
        Me.ll_cardion_6_a.Location = New System.Drawing.Point(24, 168)
        Me.ll_cardion_6_a.Name = "ll_cardion_6_a"
        Me.ll_cardion_6_a.Size = New System.Drawing.Size(104, 13)
        Me.ll_cardion_6_a.TabIndex = 4
        Me.ll_cardion_6_a.TabStop = True
        Me.ll_cardion_6_a.Text = "Treadmill (Animation)"
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.White
        Me.GroupBox6.Controls.Add(Me.RichTextBox8)
        Me.GroupBox6.Controls.Add(Me.ll_cardion_5_a)
        Me.GroupBox6.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(0, 654)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(750, 148)
        Me.GroupBox6.TabIndex = 87
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "5.   Stepper"
        '
        'RichTextBox8
        '
        Me.RichTextBox8.BackColor = System.Drawing.Color.White
        Me.RichTextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox8.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox8.Location = New System.Drawing.Point(3, 16)
        Me.RichTextBox8.Name = "RichTextBox8"
        Me.RichTextBox8.Size = New System.Drawing.Size(744, 105)
        Me.RichTextBox8.TabIndex = 6
        Me.RichTextBox8.Text = resources.GetString("RichTextBox8.Text")
        '
        'll_cardion_5_a
        '
        Me.ll_cardion_5_a.AutoSize = True
        Me.ll_cardion_5_a.Location = New System.Drawing.Point(24, 124)
        Me.ll_cardion_5_a.Name = "ll_cardion_5_a"
        Me.ll_cardion_5_a.Size = New System.Drawing.Size(99, 13)
        Me.ll_cardion_5_a.TabIndex = 4
        Me.ll_cardion_5_a.TabStop = True
        Me.ll_cardion_5_a.Text = "Stepper (Animation)"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.RichTextBox5)
        Me.GroupBox3.Controls.Add(Me.ll_cardio_4_a)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(0, 464)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(750, 190)
        Me.GroupBox3.TabIndex = 86
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "4.   Rowing"
        '
        'RichTextBox5
        '
        Me.RichTextBox5.BackColor = System.Drawing.Color.White
        Me.RichTextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox5.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox5.Location = New System.Drawing.Point(3, 16)
        Me.RichTextBox5.Name = "RichTextBox5"
        Me.RichTextBox5.Size = New System.Drawing.Size(744, 148)
        Me.RichTextBox5.TabIndex = 6
        Me.RichTextBox5.Text = resources.GetString("RichTextBox5.Text")
        '
        'll_cardio_4_a
        '
        Me.ll_cardio_4_a.AutoSize = True
        Me.ll_cardio_4_a.Location = New System.Drawing.Point(24, 166)
        Me.ll_cardio_4_a.Name = "ll_cardio_4_a"
        Me.ll_cardio_4_a.Size = New System.Drawing.Size(93, 13)
        Me.ll_cardio_4_a.TabIndex = 4
        Me.ll_cardio_4_a.TabStop = True
        Me.ll_cardio_4_a.Text = "Rower (Animation)"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.ll_cardio_3_b)
        Me.GroupBox4.Controls.Add(Me.RichTextBox6)
        Me.GroupBox4.Controls.Add(Me.ll_cardio_3_a)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(0, 341)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(750, 123)
        Me.GroupBox4.TabIndex = 85
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "3.   Grinder"
        '
        'll_cardio_3_b
        '
        Me.ll_cardio_3_b.AutoSize = True
        Me.ll_cardio_3_b.Location = New System.Drawing.Point(170, 98)
        Me.ll_cardio_3_b.Name = "ll_cardio_3_b"
        Me.ll_cardio_3_b.Size = New System.Drawing.Size(141, 13)
        Me.ll_cardio_3_b.TabIndex = 7
        Me.ll_cardio_3_b.TabStop = True
        Me.ll_cardio_3_b.Text = "Grinder Standing (Animation)"
        '
        'RichTextBox6
        '
        Me.RichTextBox6.BackColor = System.Drawing.Color.White
        Me.RichTextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox6.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox6.Location = New System.Drawing.Point(3, 16)
        Me.RichTextBox6.Name = "RichTextBox6"
        Me.RichTextBox6.Size = New System.Drawing.Size(744, 79)
        Me.RichTextBox6.TabIndex = 6
        Me.RichTextBox6.Text = resources.GetString("RichTextBox6.Text")
        '
        'll_cardio_3_a
        '
        Me.ll_cardio_3_a.AutoSize = True
        Me.ll_cardio_3_a.Location = New System.Drawing.Point(24, 98)
        Me.ll_cardio_3_a.Name = "ll_cardio_3_a"
        Me.ll_cardio_3_a.Size = New System.Drawing.Size(140, 13)
        Me.ll_cardio_3_a.TabIndex = 4
        Me.ll_cardio_3_a.TabStop = True
        Me.ll_cardio_3_a.Text = "Grinder Kneeling (Animation)"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.RichTextBox4)
        Me.GroupBox2.Controls.Add(Me.ll_cardio_2_a)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(0, 178)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(750, 163)
        Me.GroupBox2.TabIndex = 84
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "2.   Cycle"
        '
        'RichTextBox4
        '
        Me.RichTextBox4.BackColor = System.Drawing.Color.White
        Me.RichTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox4.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox4.Location = New System.Drawing.Point(3, 16)
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.Size = New System.Drawing.Size(744, 119)
        Me.RichTextBox4.TabIndex = 6
        Me.RichTextBox4.Text = resources.GetString("RichTextBox4.Text")
        '
        'll_cardio_2_a
        '
        Me.ll_cardio_2_a.AutoSize = True
        Me.ll_cardio_2_a.Location = New System.Drawing.Point(24, 138)
        Me.ll_cardio_2_a.Name = "ll_cardio_2_a"
        Me.ll_cardio_2_a.Size = New System.Drawing.Size(88, 13)
        Me.ll_cardio_2_a.TabIndex = 4
        Me.ll_cardio_2_a.TabStop = True
        Me.ll_cardio_2_a.Text = "Cycle (Animation)"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.RichTextBox3)
        Me.GroupBox1.Controls.Add(Me.ll_cardio_1_a)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(750, 178)
        Me.GroupBox1.TabIndex = 83
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "1.   Cross Trainer"
        '
        'RichTextBox3
        '
        Me.RichTextBox3.BackColor = System.Drawing.Color.White
        Me.RichTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox3.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox3.Location = New System.Drawing.Point(3, 16)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(744, 133)
        Me.RichTextBox3.TabIndex = 6
        Me.RichTextBox3.Text = resources.GetString("RichTextBox3.Text")
        '
        'll_cardio_1_a
        '
        Me.ll_cardio_1_a.AutoSize = True
        Me.ll_cardio_1_a.Location = New System.Drawing.Point(24, 152)
        Me.ll_cardio_1_a.Name = "ll_cardio_1_a"
        Me.ll_cardio_1_a.Size = New System.Drawing.Size(124, 13)
        Me.ll_cardio_1_a.TabIndex = 4
        Me.ll_cardio_1_a.TabStop = True
        Me.ll_cardio_1_a.Text = "Cross Trainer (Animation)"
        '
        'tp_food_composition
        '
        Me.tp_food_composition.AutoScroll = True
        Me.tp_food_composition.Controls.Add(Me.gb_source)
        Me.tp_food_composition.Controls.Add(Me.gb_item_list)
        Me.tp_food_composition.Controls.Add(Me.gb_search)
        Me.tp_food_composition.Controls.Add(Me.gb_per_100g)
        Me.tp_food_composition.Controls.Add(Me.gb_fd_group)
        Me.tp_food_composition.Location = New System.Drawing.Point(4, 22)
        Me.tp_food_composition.Name = "tp_food_composition"
        Me.tp_food_composition.Padding = New System.Windows.Forms.Padding(3)
        Me.tp_food_composition.Size = New System.Drawing.Size(773, 588)
        Me.tp_food_composition.TabIndex = 3
        Me.tp_food_composition.Text = "Food Composition"
        Me.tp_food_composition.UseVisualStyleBackColor = True
        '
        'gb_source
        '
        Me.gb_source.Controls.Add(Me.Label1)
        Me.gb_source.Location = New System.Drawing.Point(6, 3)
        Me.gb_source.Name = "gb_source"
        Me.gb_source.Size = New System.Drawing.Size(472, 44)
        Me.gb_source.TabIndex = 5
        Me.gb_source.TabStop = False
        Me.gb_source.Text = "Source"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(413, 26)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "U.S. Department of Agriculture, Agricultural Research Service. 2007.  USDA Nation" & _
            "al" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Nutrient Database for Standard R" & _
            "eference, Release 20." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'gb_item_list
        '
        Me.gb_item_list.Controls.Add(Me.lb_food_item)
        Me.gb_item_list.Location = New System.Drawing.Point(6, 97)
        Me.gb_item_list.Name = "gb_item_list"
        Me.gb_item_list.Size = New System.Drawing.Size(472, 488)
        Me.gb_item_list.TabIndex = 4
        Me.gb_item_list.TabStop = False
        Me.gb_item_list.Text = "Food Item Selection"
        '
        'lb_food_item
        '
        Me.lb_food_item.DataSource = Me.bs_food_desc
        Me.lb_food_item.DisplayMember = "Desc"
        Me.lb_food_item.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lb_food_item.FormattingEnabled = True
        Me.lb_food_item.HorizontalScrollbar = True
        Me.lb_food_item.Location = New System.Drawing.Point(3, 13)
        Me.lb_food_item.Name = "lb_food_item"
        Me.lb_food_item.Size = New System.Drawing.Size(466, 472)
        Me.lb_food_item.TabIndex = 2
        Me.lb_food_item.ValueMember = "NDB_No"
        '
        'bs_food_desc
        '
        Me.bs_food_desc.DataMember = "FOOD_DES"
        Me.bs_food_desc.DataSource = Me.Ds_food_desc
        '
        'Ds_food_desc
        '
        Me.Ds_food_desc.DataSetName = "ds_food_desc"
        Me.Ds_food_desc.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gb_search
        '
        Me.gb_search.Controls.Add(Me.txt_quick_search)
        Me.gb_search.Location = New System.Drawing.Point(219, 53)
        Me.gb_search.Name = "gb_search"
        Me.gb_search.Size = New System.Drawing.Size(259, 38)
        Me.gb_search.TabIndex = 3
        Me.gb_search.TabStop = False
        Me.gb_search.Text = "Quick Search"
        '
        'txt_quick_search
        '
        Me.txt_quick_search.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txt_quick_search.Location = New System.Drawing.Point(3, 14)
        Me.txt_quick_search.Name = "txt_quick_search"
        Me.txt_quick_search.Size = New System.Drawing.Size(253, 21)
        Me.txt_quick_search.TabIndex = 4
        '
        'gb_per_100g
        '
        Me.gb_per_100g.Controls.Add(Me.lv_nutri_details)
        Me.gb_per_100g.Dock = System.Windows.Forms.DockStyle.Right
        Me.gb_per_100g.Location = New System.Drawing.Point(481, 3)
        Me.gb_per_100g.Name = "gb_per_100g"
        Me.gb_per_100g.Size = New System.Drawing.Size(289, 582)
        Me.gb_per_100g.TabIndex = 2
        Me.gb_per_100g.TabStop = False
        Me.gb_per_100g.Text = "Nutrient Per 100g Serving"
        '
        'lv_nutri_details
        '
        Me.lv_nutri_details.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Nutrient, Me.Value})
        Me.lv_nutri_details.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lv_nutri_details.FullRowSelect = True
        Me.lv_nutri_details.GridLines = True
        Me.lv_nutri_details.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lv_nutri_details.Location = New System.Drawing.Point(3, 17)
        Me.lv_nutri_details.MultiSelect = False
        Me.lv_nutri_details.Name = "lv_nutri_details"
        Me.lv_nutri_details.Size = New System.Drawing.Size(283, 562)
        Me.lv_nutri_details.TabIndex = 2
        Me.lv_nutri_details.UseCompatibleStateImageBehavior = False
        Me.lv_nutri_details.View = System.Windows.Forms.View.Details
        '
        'Nutrient
        '
        Me.Nutrient.Text = "Nutrient"
        Me.Nutrient.Width = 150
        '
        'Value
        '
        Me.Value.Text = "Value"
        Me.Value.Width = 80
        '
        'gb_fd_group
        '
        Me.gb_fd_group.Controls.Add(Me.cb_fd_group)
        Me.gb_fd_group.Location = New System.Drawing.Point(6, 53)
        Me.gb_fd_group.Name = "gb_fd_group"
        Me.gb_fd_group.Size = New System.Drawing.Size(207, 38)
        Me.gb_fd_group.TabIndex = 0
        Me.gb_fd_group.TabStop = False
        Me.gb_fd_group.Text = "Food Group Selection"
        '
        'cb_fd_group
        '
        Me.cb_fd_group.DataSource = Me.bs_fd_group
        Me.cb_fd_group.DisplayMember = "FdGrp_Desc"
        Me.cb_fd_group.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cb_fd_group.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_fd_group.FormattingEnabled = True
        Me.cb_fd_group.Location = New System.Drawing.Point(3, 14)
        Me.cb_fd_group.MaxDropDownItems = 15
        Me.cb_fd_group.Name = "cb_fd_group"
        Me.cb_fd_group.Size = New System.Drawing.Size(201, 21)
        Me.cb_fd_group.TabIndex = 2
        Me.cb_fd_group.ValueMember = "FdGrp_Cd"
        '
        'bs_fd_group
        '
        Me.bs_fd_group.DataMember = "FD_GROUP"
        Me.bs_fd_group.DataSource = Me.Ds_fd_group
        '
        'Ds_fd_group
        '
        Me.Ds_fd_group.DataSetName = "ds_fd_group"
        Me.Ds_fd_group.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tp_cooking_tips
        '
        Me.tp_cooking_tips.Controls.Add(Me.wb_cooking_tips)
        Me.tp_cooking_tips.Location = New System.Drawing.Point(4, 22)
        Me.tp_cooking_tips.Name = "tp_cooking_tips"
        Me.tp_cooking_tips.Padding = New System.Windows.Forms.Padding(3)
        Me.tp_cooking_tips.Size = New System.Drawing.Size(773, 588)
        Me.tp_cooking_tips.TabIndex = 5
        Me.tp_cooking_tips.Text = "Cooking Tips"
        Me.tp_cooking_tips.UseVisualStyleBackColor = True
        '
        'wb_cooking_tips
        '
        Me.wb_cooking_tips.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wb_cooking_tips.Location = New System.Drawing.Point(3, 3)
        Me.wb_cooking_tips.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wb_cooking_tips.Name = "wb_cooking_tips"
        Me.wb_cooking_tips.Size = New System.Drawing.Size(767, 582)
        Me.wb_cooking_tips.TabIndex = 0
        '
        'tp_fat_loss
        '
        Me.tp_fat_loss.Controls.Add(Me.wb_fat_loss)
        Me.tp_fat_loss.Location = New System.Drawing.Point(4, 22)
        Me.tp_fat_loss.Name = "tp_fat_loss"
        Me.tp_fat_loss.Padding = New System.Windows.Forms.Padding(3)
        Me.tp_fat_loss.Size = New System.Drawing.Size(773, 588)
        Me.tp_fat_loss.TabIndex = 6
        Me.tp_fat_loss.Text = "Fat Loss"
        Me.tp_fat_loss.UseVisualStyleBackColor = True
        '
        'wb_fat_loss
        '
        Me.wb_fat_loss.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wb_fat_loss.Location = New System.Drawing.Point(3, 3)
        Me.wb_fat_loss.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wb_fat_loss.Name = "wb_fat_loss"
        Me.wb_fat_loss.Size = New System.Drawing.Size(767, 582)
        Me.wb_fat_loss.TabIndex = 0
        '
        'tp_lean_muscle
        '
        Me.tp_lean_muscle.Controls.Add(Me.wb_lean_muscle)
        Me.tp_lean_muscle.Location = New System.Drawing.Point(4, 22)
        Me.tp_lean_muscle.Name = "tp_lean_muscle"
        Me.tp_lean_muscle.Padding = New System.Windows.Forms.Padding(3)
        Me.tp_lean_muscle.Size = New System.Drawing.Size(773, 588)
        Me.tp_lean_muscle.TabIndex = 7
        Me.tp_lean_muscle.Text = "Lean Muscle"
        Me.tp_lean_muscle.UseVisualStyleBackColor = True
        '
        'wb_lean_muscle
        '
        Me.wb_lean_muscle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wb_lean_muscle.Location = New System.Drawing.Point(3, 3)
        Me.wb_lean_muscle.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wb_lean_muscle.Name = "wb_lean_muscle"
        Me.wb_lean_muscle.Size = New System.Drawing.Size(767, 582)
        Me.wb_lean_muscle.TabIndex = 0
        '
        'tp_nutritional_tips
        '
        Me.tp_nutritional_tips.Controls.Add(Me.wb_nutritional_tips)
        Me.tp_nutritional_tips.Location = New System.Drawing.Point(4, 22)
        Me.tp_nutritional_tips.Name = "tp_nutritional_tips"
        Me.tp_nutritional_tips.Padding = New System.Windows.Forms.Padding(3)
        Me.tp_nutritional_tips.Size = New System.Drawing.Size(773, 588)
        Me.tp_nutritional_tips.TabIndex = 8
        Me.tp_nutritional_tips.Text = "Nutritional Tips"
        Me.tp_nutritional_tips.UseVisualStyleBackColor = True
        '
        'wb_nutritional_tips
        '
        Me.wb_nutritional_tips.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wb_nutritional_tips.Location = New System.Drawing.Point(3, 3)
        Me.wb_nutritional_tips.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wb_nutritional_tips.Name = "wb_nutritional_tips"
        Me.wb_nutritional_tips.Size = New System.Drawing.Size(767, 582)
        Me.wb_nutritional_tips.TabIndex = 0
        '
        'tp_shopping_list
        '
        Me.tp_shopping_list.Controls.Add(Me.wb_shopping_list)
        Me.tp_shopping_list.Location = New System.Drawing.Point(4, 22)
        Me.tp_shopping_list.Name = "tp_shopping_list"
        Me.tp_shopping_list.Padding = New System.Windows.Forms.Padding(3)
        Me.tp_shopping_list.Size = New System.Drawing.Size(773, 588)
        Me.tp_shopping_list.TabIndex = 9
        Me.tp_shopping_list.Text = "Shopping List"
        Me.tp_shopping_list.UseVisualStyleBackColor = True
        '
        'wb_shopping_list
        '
        Me.wb_shopping_list.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wb_shopping_list.Location = New System.Drawing.Point(3, 3)
        Me.wb_shopping_list.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wb_shopping_list.Name = "wb_shopping_list"
        Me.wb_shopping_list.Size = New System.Drawing.Size(767, 582)
        Me.wb_shopping_list.TabIndex = 0
        '
        'tp_body_tone
        '
        Me.tp_body_tone.Controls.Add(Me.wb_body_tone)
        Me.tp_body_tone.Location = New System.Drawing.Point(4, 22)
        Me.tp_body_tone.Name = "tp_body_tone"
        Me.tp_body_tone.Padding = New System.Windows.Forms.Padding(3)
        Me.tp_body_tone.Size = New System.Drawing.Size(773, 588)
        Me.tp_body_tone.TabIndex = 10
        Me.tp_body_tone.Text = "Body Tone"
        Me.tp_body_tone.UseVisualStyleBackColor = True
        '
        'wb_body_tone
        '
        Me.wb_body_tone.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wb_body_tone.Location = New System.Drawing.Point(3, 3)
        Me.wb_body_tone.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wb_body_tone.Name = "wb_body_tone"
        Me.wb_body_tone.Size = New System.Drawing.Size(767, 582)
        Me.wb_body_tone.TabIndex = 0
        '
        'tp_endurance_products
        '
        Me.tp_endurance_products.Controls.Add(Me.wb_endurance_products)
        Me.tp_endurance_products.Location = New System.Drawing.Point(4, 22)
        Me.tp_endurance_products.Name = "tp_endurance_products"
        Me.tp_endurance_products.Padding = New System.Windows.Forms.Padding(3)
        Me.tp_endurance_products.Size = New System.Drawing.Size(773, 588)
        Me.tp_endurance_products.TabIndex = 11
        Me.tp_endurance_products.Text = "Endurance Products"
        Me.tp_endurance_products.UseVisualStyleBackColor = True
        '
        'wb_endurance_products
        '
        Me.wb_endurance_products.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wb_endurance_products.Location = New System.Drawing.Point(3, 3)
        Me.wb_endurance_products.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wb_endurance_products.Name = "wb_endurance_products"
        Me.wb_endurance_products.Size = New System.Drawing.Size(767, 582)
        Me.wb_endurance_products.TabIndex = 0
        '
        'tp_funcational_foods
        '
        Me.tp_funcational_foods.Controls.Add(Me.wb_functional_foods)
        Me.tp_funcational_foods.Location = New System.Drawing.Point(4, 22)
        Me.tp_funcational_foods.Name = "tp_funcational_foods"
        Me.tp_funcational_foods.Padding = New System.Windows.Forms.Padding(3)
        Me.tp_funcational_foods.Size = New System.Drawing.Size(773, 588)
        Me.tp_funcational_foods.TabIndex = 12
        Me.tp_funcational_foods.Text = "Functional Foods"
        Me.tp_funcational_foods.UseVisualStyleBackColor = True
        '
        'wb_functional_foods
        '
        Me.wb_functional_foods.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wb_functional_foods.Location = New System.Drawing.Point(3, 3)
        Me.wb_functional_foods.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wb_functional_foods.Name = "wb_functional_foods"
        Me.wb_functional_foods.Size = New System.Drawing.Size(767, 582)
        Me.wb_functional_foods.TabIndex = 0
        '
        'tp_healthy_body
        '
        Me.tp_healthy_body.Controls.Add(Me.wb_healthy_body)
        Me.tp_healthy_body.Location = New System.Drawing.Point(4, 22)
        Me.tp_healthy_body.Name = "tp_healthy_body"
        Me.tp_healthy_body.Padding = New System.Windows.Forms.Padding(3)
        Me.tp_healthy_body.Size = New System.Drawing.Size(773, 588)
        Me.tp_healthy_body.TabIndex = 13
        Me.tp_healthy_body.Text = "Healthy Body"
        Me.tp_healthy_body.UseVisualStyleBackColor = True
        '
        'wb_healthy_body
        '
        Me.wb_healthy_body.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wb_healthy_body.Location = New System.Drawing.Point(3, 3)
        Me.wb_healthy_body.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wb_healthy_body.Name = "wb_healthy_body"
        Me.wb_healthy_body.Size = New System.Drawing.Size(767, 582)
        Me.wb_healthy_body.TabIndex = 0
        '
        'tp_joint_products
        '
        Me.tp_joint_products.Controls.Add(Me.wb_joint_products)
        Me.tp_joint_products.Location = New System.Drawing.Point(4, 22)
        Me.tp_joint_products.Name = "tp_joint_products"
        Me.tp_joint_products.Padding = New System.Windows.Forms.Padding(3)
        Me.tp_joint_products.Size = New System.Drawing.Size(773, 588)
        Me.tp_joint_products.TabIndex = 14
        Me.tp_joint_products.Text = "Joint Products"
        Me.tp_joint_products.UseVisualStyleBackColor = True
        '
        'wb_joint_products
        '
        Me.wb_joint_products.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wb_joint_products.Location = New System.Drawing.Point(3, 3)
        Me.wb_joint_products.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wb_joint_products.Name = "wb_joint_products"
        Me.wb_joint_products.Size = New System.Drawing.Size(767, 582)
        Me.wb_joint_products.TabIndex = 0
        '
        'tp_muscle_up
        '
        Me.tp_muscle_up.Controls.Add(Me.wb_muscle_up)
        Me.tp_muscle_up.Location = New System.Drawing.Point(4, 22)
        Me.tp_muscle_up.Name = "tp_muscle_up"
        Me.tp_muscle_up.Padding = New System.Windows.Forms.Padding(3)
        Me.tp_muscle_up.Size = New System.Drawing.Size(773, 588)
        Me.tp_muscle_up.TabIndex = 15
        Me.tp_muscle_up.Text = "Muscle Up"
        Me.tp_muscle_up.UseVisualStyleBackColor = True
        '
        'wb_muscle_up
        '
        Me.wb_muscle_up.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wb_muscle_up.Location = New System.Drawing.Point(3, 3)
        Me.wb_muscle_up.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wb_muscle_up.Name = "wb_muscle_up"
        Me.wb_muscle_up.Size = New System.Drawing.Size(767, 582)
        Me.wb_muscle_up.TabIndex = 0
        '
        'tp_non_soy_products
        '
        Me.tp_non_soy_products.Controls.Add(Me.wb_non_soy_products)
        Me.tp_non_soy_products.Location = New System.Drawing.Point(4, 22)
        Me.tp_non_soy_products.Name = "tp_non_soy_products"
        Me.tp_non_soy_products.Padding = New System.Windows.Forms.Padding(3)
        Me.tp_non_soy_products.Size = New System.Drawing.Size(773, 588)
        Me.tp_non_soy_products.TabIndex = 16
        Me.tp_non_soy_products.Text = "Non Soy Products"
        Me.tp_non_soy_products.UseVisualStyleBackColor = True
        '
        'wb_non_soy_products
        '
        Me.wb_non_soy_products.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wb_non_soy_products.Location = New System.Drawing.Point(3, 3)
        Me.wb_non_soy_products.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wb_non_soy_products.Name = "wb_non_soy_products"
        Me.wb_non_soy_products.Size = New System.Drawing.Size(767, 582)
        Me.wb_non_soy_products.TabIndex = 0
        '
        'tp_tri_action_protein
        '
        Me.tp_tri_action_protein.Controls.Add(Me.wb_tri_action_protein)
        Me.tp_tri_action_protein.Location = New System.Drawing.Point(4, 22)
        Me.tp_tri_action_protein.Name = "tp_tri_action_protein"
        Me.tp_tri_action_protein.Padding = New System.Windows.Forms.Padding(3)
        Me.tp_tri_action_protein.Size = New System.Drawing.Size(773, 588)
        Me.tp_tri_action_protein.TabIndex = 17
        Me.tp_tri_action_protein.Text = "Tri Action Protein"
        Me.tp_tri_action_protein.UseVisualStyleBackColor = True
        '
        'wb_tri_action_protein
        '
        Me.wb_tri_action_protein.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wb_tri_action_protein.Location = New System.Drawing.Point(3, 3)
        Me.wb_tri_action_protein.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wb_tri_action_protein.Name = "wb_tri_action_protein"
        Me.wb_tri_action_protein.Size = New System.Drawing.Size(767, 582)
        Me.wb_tri_action_protein.TabIndex = 0
        '
        'tp_vegetable_proteins_soy
        '
        Me.tp_vegetable_proteins_soy.Controls.Add(Me.wb_vegetable_proteins_soy)
        Me.tp_vegetable_proteins_soy.Location = New System.Drawing.Point(4, 22)
        Me.tp_vegetable_proteins_soy.Name = "tp_vegetable_proteins_soy"
        Me.tp_vegetable_proteins_soy.Padding = New System.Windows.Forms.Padding(3)
        Me.tp_vegetable_proteins_soy.Size = New System.Drawing.Size(773, 588)
        Me.tp_vegetable_proteins_soy.TabIndex = 18
        Me.tp_vegetable_proteins_soy.Text = "Vegetable Proteins Soy"
        Me.tp_vegetable_proteins_soy.UseVisualStyleBackColor = True
        '
        'wb_vegetable_proteins_soy
        '
        Me.wb_vegetable_proteins_soy.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wb_vegetable_proteins_soy.Location = New System.Drawing.Point(3, 3)
        Me.wb_vegetable_proteins_soy.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wb_vegetable_proteins_soy.Name = "wb_vegetable_proteins_soy"
        Me.wb_vegetable_proteins_soy.Size = New System.Drawing.Size(767, 582)
        Me.wb_vegetable_proteins_soy.TabIndex = 0
        '
        'tp_sports_products
        '
        Me.tp_sports_products.Controls.Add(Me.wb_sports_products)
        Me.tp_sports_products.Location = New System.Drawing.Point(4, 22)
        Me.tp_sports_products.Name = "tp_sports_products"
        Me.tp_sports_products.Padding = New System.Windows.Forms.Padding(3)
        Me.tp_sports_products.Size = New System.Drawing.Size(773, 588)
        Me.tp_sports_products.TabIndex = 19
        Me.tp_sports_products.Text = "Sports Products"
        Me.tp_sports_products.UseVisualStyleBackColor = True
        '
        'wb_sports_products
        '
        Me.wb_sports_products.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wb_sports_products.Location = New System.Drawing.Point(3, 3)
        Me.wb_sports_products.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wb_sports_products.Name = "wb_sports_products"
        Me.wb_sports_products.Size = New System.Drawing.Size(767, 582)
        Me.wb_sports_products.TabIndex = 0
        '
        'tp_high_protein_powders
        '
        Me.tp_high_protein_powders.Controls.Add(Me.wb_high_protein_powders)
        Me.tp_high_protein_powders.Location = New System.Drawing.Point(4, 22)
        Me.tp_high_protein_powders.Name = "tp_high_protein_powders"
        Me.tp_high_protein_powders.Padding = New System.Windows.Forms.Padding(3)
        Me.tp_high_protein_powders.Size = New System.Drawing.Size(773, 588)
        Me.tp_high_protein_powders.TabIndex = 20
        Me.tp_high_protein_powders.Text = "High Protein Powders"
        Me.tp_high_protein_powders.UseVisualStyleBackColor = True
        '
        'wb_high_protein_powders
        '
        Me.wb_high_protein_powders.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wb_high_protein_powders.Location = New System.Drawing.Point(3, 3)
        Me.wb_high_protein_powders.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wb_high_protein_powders.Name = "wb_high_protein_powders"
        Me.wb_high_protein_powders.Size = New System.Drawing.Size(767, 582)
        Me.wb_high_protein_powders.TabIndex = 0
        '
        'tp_protein_carb_blend
        '
        Me.tp_protein_carb_blend.Controls.Add(Me.wb_protein_carb_blend)
        Me.tp_protein_carb_blend.Location = New System.Drawing.Point(4, 22)
        Me.tp_protein_carb_blend.Name = "tp_protein_carb_blend"
        Me.tp_protein_carb_blend.Padding = New System.Windows.Forms.Padding(3)
        Me.tp_protein_carb_blend.Size = New System.Drawing.Size(773, 588)
        Me.tp_protein_carb_blend.TabIndex = 21
        Me.tp_protein_carb_blend.Text = "Protein & Carb Blend"
        Me.tp_protein_carb_blend.UseVisualStyleBackColor = True
        '
        'wb_protein_carb_blend
        '
        Me.wb_protein_carb_blend.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wb_protein_carb_blend.Location = New System.Drawing.Point(3, 3)
        Me.wb_protein_carb_blend.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wb_protein_carb_blend.Name = "wb_protein_carb_blend"
        Me.wb_protein_carb_blend.Size = New System.Drawing.Size(767, 582)
        Me.wb_protein_carb_blend.TabIndex = 0
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.White
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(3, 16)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(745, 105)
        Me.RichTextBox1.TabIndex = 6
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BackColor = System.Drawing.Color.White
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox2.Location = New System.Drawing.Point(3, 16)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(745, 105)
        Me.RichTextBox2.TabIndex = 6
        Me.RichTextBox2.Text = resources.GetString("RichTextBox2.Text")
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(3, 124)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(126, 13)
        Me.LinkLabel1.TabIndex = 4
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Bridging Floor (Animation)"
        '
        'spc_main
        '
        Me.spc_main.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spc_main.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spc_main.IsSplitterFixed = True
        Me.spc_main.Location = New System.Drawing.Point(0, 24)
        Me.spc_main.Name = "spc_main"
        '
        'spc_main.Panel1
        '
        Me.spc_main.Panel1.Controls.Add(Me.tv_main)
        '
        'spc_main.Panel2
        '
        Me.spc_main.Panel2.Controls.Add(Me.tc_hidden)
        Me.spc_main.Panel2.Controls.Add(Me.tc_main)
        Me.spc_main.Size = New System.Drawing.Size(992, 616)
        Me.spc_main.SplitterDistance = 205
        Me.spc_main.TabIndex = 4
        '
        'tv_main
        '
        Me.tv_main.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tv_main.Location = New System.Drawing.Point(0, 0)
        Me.tv_main.Name = "tv_main"
        TreeNode1.Name = "node_stretch_tips"
        TreeNode1.Text = "Stretch Tips"
        TreeNode2.Name = "node_abdominals"
        TreeNode2.Text = "Abdominals"
        TreeNode3.Name = "node_back"
        TreeNode3.Text = "Back"
        TreeNode4.Name = "node_biceps"
        TreeNode4.Text = "Biceps"
        TreeNode5.Name = "node_calves"
        TreeNode5.Text = "Calves"
        TreeNode6.Name = "node_chest"
        TreeNode6.Text = "Chest"
        TreeNode7.Name = "node_glutes"
        TreeNode7.Text = "Glutes"
        TreeNode8.Name = "node_hamstrings"
        TreeNode8.Text = "Hamstrings"
        TreeNode9.Name = "node_neck"
        TreeNode9.Text = "Neck"
        TreeNode10.Name = "node_quadriceps"
        TreeNode10.Text = "Quadriceps"
        TreeNode11.Name = "node_shoulders"
        TreeNode11.Text = "Shoulders"
        TreeNode12.Name = "node_triceps"
        TreeNode12.Text = "Triceps"
        TreeNode13.Name = "node_trunk"
        TreeNode13.Text = "Trunk"
        TreeNode14.Name = "node_wrists_ankles"
        TreeNode14.Text = "Wrists & Ankles"
        TreeNode15.Name = "node_stretch"
        TreeNode15.Text = "Stretch"
        TreeNode16.Name = "node_cardio"
        TreeNode16.Text = "Cardio"
        TreeNode17.Name = "node_cardio_types"
        TreeNode17.Text = "Cardio Types"
        TreeNode18.Name = "node_nutritional_tips"
        TreeNode18.Text = "Nutritional Tips"
        TreeNode19.Name = "node_food_composition"
        TreeNode19.Text = "Food Composition"
        TreeNode20.Name = "node_nutrition"
        TreeNode20.Text = "Nutrition"
        TreeNode21.Name = "node_cooking_tips"
        TreeNode21.Text = "Cooking Tips"
        TreeNode22.Name = "node_fat_loss"
        TreeNode22.Text = "Fat Loss"
        TreeNode23.Name = "node_lean_muscle"
        TreeNode23.Text = "Lean Muscle"
        TreeNode24.Name = "node_shopping_list"
        TreeNode24.Text = "Shopping List"
        TreeNode25.Name = "node_meal_plans"
        TreeNode25.Text = "Meal Plans"
        TreeNode26.Name = "node_body_tone"
        TreeNode26.Text = "Body Tone"
        TreeNode27.Name = "node_endurance_products"
        TreeNode27.Text = "Endurance Products"
        TreeNode28.Name = "node_functional_foods"
        TreeNode28.Text = "Functional Foods"
        TreeNode29.Name = "node_healthy_body"
        TreeNode29.Text = "Healthy Body"
        TreeNode30.Name = "node_high_protein_powders"
        TreeNode30.Text = "High Protein Powders"
        TreeNode31.Name = "node_joint_products"
        TreeNode31.Text = "Joint Products"
        TreeNode32.Name = "node_muscle_up"
        TreeNode32.Text = "Muscle Up"
        TreeNode33.Name = "node_non_soy_products"
        TreeNode33.Text = "Non Soy Products"
        TreeNode34.Name = "node_protein_carb_blend"
        TreeNode34.Text = "Protein & Carb Blend"
        TreeNode35.Name = "node_sports_products"
        TreeNode35.Text = "Sports Products"
        TreeNode36.Name = "node_tri_action_protein"
        TreeNode36.Text = "Tri Action Protein"
        TreeNode37.Name = "node_vegetable_proteins_soy"
        TreeNode37.Text = "Vegetable Proteins Soy"
        TreeNode38.Name = "node_supplements"
        TreeNode38.Text = "Supplements"
        TreeNode39.Name = "node_module"
        TreeNode39.Text = "Module"
        Me.tv_main.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode39})
        Me.tv_main.Size = New System.Drawing.Size(203, 614)
        Me.tv_main.TabIndex = 1
        '
        'tc_hidden
        '
        Me.tc_hidden.Location = New System.Drawing.Point(0, 0)
        Me.tc_hidden.Multiline = True
        Me.tc_hidden.Name = "tc_hidden"
        Me.tc_hidden.SelectedIndex = 0
        Me.tc_hidden.Size = New System.Drawing.Size(199, 83)
        Me.tc_hidden.TabIndex = 3
        Me.tc_hidden.Tag = "Exercise"
        Me.tc_hidden.Visible = False
        '
        'ta_fd_group
        '
        Me.ta_fd_group.ClearBeforeFill = True
        '
        'ta_food_des
        '
        Me.ta_food_des.ClearBeforeFill = True
        '
        'Ds_nutri_details
        '
        Me.Ds_nutri_details.DataSetName = "ds_nutri_details"
        Me.Ds_nutri_details.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ta_nutri_details
        '
        Me.ta_nutri_details.ClearBeforeFill = True
        '
        'tmr_sn
        '
        Me.tmr_sn.Interval = 2000
        '
        'sn_main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(992, 662)
        Me.Controls.Add(Me.spc_main)
        Me.Controls.Add(Me.ss_main)
        Me.Controls.Add(Me.ms_main)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.ms_main
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1000, 696)
        Me.MinimumSize = New System.Drawing.Size(1000, 696)
        Me.Name = "sn_main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stretch & Nutrition Module"
        Me.ss_main.ResumeLayout(False)
        Me.ss_main.PerformLayout()
        Me.ms_main.ResumeLayout(False)
        Me.ms_main.PerformLayout()
        Me.tc_main.ResumeLayout(False)
        Me.tp_abdominals.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.tp_back.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.tp_biceps.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.tp_calves.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.tp_chest.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.tp_glutes.ResumeLayout(False)
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.tp_hamstrings.ResumeLayout(False)
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.tp_neck.ResumeLayout(False)
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        Me.tp_quadriceps.ResumeLayout(False)
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox39.PerformLayout()
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox38.PerformLayout()
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox37.PerformLayout()
        Me.tp_shoulders.ResumeLayout(False)
        Me.GroupBox42.ResumeLayout(False)
        Me.GroupBox42.PerformLayout()
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox41.PerformLayout()
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox40.PerformLayout()
        Me.tp_stretch_tips.ResumeLayout(False)
        Me.tp_triceps.ResumeLayout(False)
        Me.GroupBox45.ResumeLayout(False)
        Me.GroupBox45.PerformLayout()
        Me.GroupBox44.ResumeLayout(False)
        Me.GroupBox44.PerformLayout()
        Me.GroupBox43.ResumeLayout(False)
        Me.GroupBox43.PerformLayout()
        Me.tp_trunk.ResumeLayout(False)
        Me.GroupBox48.ResumeLayout(False)
        Me.GroupBox48.PerformLayout()
        Me.GroupBox47.ResumeLayout(False)
        Me.GroupBox47.PerformLayout()
        Me.GroupBox46.ResumeLayout(False)
        Me.GroupBox46.PerformLayout()
        Me.tp_wrists_ankles.ResumeLayout(False)
        Me.GroupBox51.ResumeLayout(False)
        Me.GroupBox51.PerformLayout()
        Me.GroupBox50.ResumeLayout(False)
        Me.GroupBox50.PerformLayout()
        Me.GroupBox49.ResumeLayout(False)
        Me.GroupBox49.PerformLayout()
        Me.tp_cardio.ResumeLayout(False)
        Me.pnl_cardio.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tp_food_composition.ResumeLayout(False)
        Me.gb_source.ResumeLayout(False)
        Me.gb_source.PerformLayout()
        Me.gb_item_list.ResumeLayout(False)
        CType(Me.bs_food_desc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds_food_desc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gb_search.ResumeLayout(False)
        Me.gb_search.PerformLayout()
        Me.gb_per_100g.ResumeLayout(False)
        Me.gb_fd_group.ResumeLayout(False)
        CType(Me.bs_fd_group, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds_fd_group, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tp_cooking_tips.ResumeLayout(False)
        Me.tp_fat_loss.ResumeLayout(False)
        Me.tp_lean_muscle.ResumeLayout(False)
        Me.tp_nutritional_tips.ResumeLayout(False)
        Me.tp_shopping_list.ResumeLayout(False)
        Me.tp_body_tone.ResumeLayout(False)
        Me.tp_endurance_products.ResumeLayout(False)
        Me.tp_funcational_foods.ResumeLayout(False)
        Me.tp_healthy_body.ResumeLayout(False)
        Me.tp_joint_products.ResumeLayout(False)
        Me.tp_muscle_up.ResumeLayout(False)
        Me.tp_non_soy_products.ResumeLayout(False)
        Me.tp_tri_action_protein.ResumeLayout(False)
        Me.tp_vegetable_proteins_soy.ResumeLayout(False)
        Me.tp_sports_products.ResumeLayout(False)
        Me.tp_high_protein_powders.ResumeLayout(False)
        Me.tp_protein_carb_blend.ResumeLayout(False)
        Me.spc_main.Panel1.ResumeLayout(False)
        Me.spc_main.Panel2.ResumeLayout(False)
        Me.spc_main.ResumeLayout(False)
        CType(Me.Ds_nutri_details, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
