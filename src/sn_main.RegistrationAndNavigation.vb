Imports System.Security.Cryptography
Imports System.Drawing.Printing
Imports Microsoft.Win32

Partial Public Class sn_main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The program counts as registered only when both encoded value names exist under c_reg_folder
    ''' and the stored code matches the stored e-mail by the rule in f_reg_key_ok. In every other
    ''' case the stored code value is deleted and False is returned, so the next start again finds
    ''' no valid pair.
    ''' </summary>
    Private Function f_is_registered() As Boolean

        Dim ls_email As String
        Dim ls_code As String

        ' f_get_registry_key encodes the name itself and returns "" for a missing or unreadable
        ' value, so both reads succeed even before the existence check below.
        ls_email = f_get_registry_key(c_reg_key_regemail)

        ls_code = f_get_registry_key(c_reg_key_regcode)

        ' f_key_exists looks up the name as given, so here the name is passed through
        ' f_simple_encrypt first, unlike the f_get_registry_key calls above; And evaluates both
        ' sides.
        If f_key_exists(f_simple_encrypt(c_reg_key_regemail)) And f_key_exists(f_simple_encrypt(c_reg_key_regcode)) Then
            If f_reg_key_ok(ls_email, ls_code) Then
                Return True
            End If
        End If

        ' Only the code is dropped and the e-mail stays. The delete ignores a missing value, so
        ' this also runs without error on a first start.
        f_del_registry_key(f_simple_encrypt(c_reg_key_regcode))
        Return False

    End Function

    ''' <summary>
    ''' Removes one value from c_reg_folder by its name as stored, which is already encoded. A
    ''' missing folder or a missing value is ignored, because On Error Resume Next skips the failing
    ''' statement.
    ''' </summary>
    Private Sub f_del_registry_key(ByVal as_name As String)

        Dim regKey As Microsoft.Win32.RegistryKey

        On Error Resume Next

        ' True opens the key writable, which DeleteValue needs.
        regKey = My.Computer.Registry.LocalMachine.OpenSubKey(c_reg_folder, True)
        regKey.DeleteValue(as_name)

        On Error GoTo 0

    End Sub

    ''' <summary>
    ''' Accepts the pair only when as_code equals f_simple_encrypt(as_email) exactly.
    ''' </summary>
    Public Function f_reg_key_ok(ByVal as_email As String, ByVal as_code As String) As Boolean

        If f_simple_encrypt(as_email) = as_code Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Reads a value by its plain name. The name is encoded with f_simple_encrypt before the lookup
    ''' and the stored text is decoded with f_simple_decrypt, so callers pass and receive plain
    ''' text.
    ''' </summary>
    Public Function f_get_registry_key(ByVal as_name As String) As String

        Dim regKey As Microsoft.Win32.RegistryKey
        Dim ovalue As Object

        ' Any failure jumps to L0 and yields "". This covers a missing folder (OpenSubKey returns
        ' Nothing), a missing value (decoding Nothing throws) and stored text that is not Base64.
        On Error GoTo L0

        regKey = My.Computer.Registry.LocalMachine.OpenSubKey(c_reg_folder)
        ovalue = regKey.GetValue(f_simple_encrypt(as_name))
        Return f_simple_decrypt(ovalue)

L0:

        Return ""
    End Function

    ''' <summary>
    ''' Unlike f_get_registry_key, the name is looked up as given, so callers pass the encoded name.
    ''' A missing folder lands at L0 and a missing value returns False; both mean absent.
    ''' </summary>
    Private Function f_key_exists(ByVal as_name As String) As Boolean

        Dim regKey As Microsoft.Win32.RegistryKey
        Dim ovalue As String

        On Error GoTo L0

        regKey = My.Computer.Registry.LocalMachine.OpenSubKey(c_reg_folder)
        ovalue = regKey.GetValue(as_name)
        If ovalue Is Nothing Then Return False

        Return True

L0:
        Return False

    End Function

    ''' <summary>
    ''' Writes the value under the name exactly as given, so callers encode both. CreateSubKey opens
    ''' c_reg_folder writable, creating it first if needed. Any registry error propagates to the
    ''' caller, since nothing here catches it.
    ''' </summary>
    Public Sub f_set_registry_key(ByVal as_name As String, ByVal as_value As String)
        Dim regKey As Microsoft.Win32.RegistryKey

        regKey = My.Computer.Registry.LocalMachine.CreateSubKey(c_reg_folder)

        ' save a string value 
        regKey.SetValue(as_name, as_value)

    End Sub

    ''' <summary>
    ''' Runs the trial check for an unregistered start. Every branch fills the registration dialog,
    ''' shows it and disables this form, so the main window stays locked while the dialog is up;
    ''' only the visible buttons and the text differ.
    ''' </summary>
    Private Sub f_date_checker()

        Dim ld_init_date As Date
        Dim ld_today As Date
        Dim lts_diff As TimeSpan

        If f_key_exists(f_simple_encrypt((c_reg_key_initdate))) Then
            ' The decoded text becomes a Date by implicit conversion, matching the implicit
            ' conversion of Today when the date was written below.
            ld_init_date = f_get_registry_key(c_reg_key_initdate)
            ld_today = Today
            ' Both values are midnight dates, so the difference is whole days. For example, with
            ' c_trial_days at 30 (the tests expect 30 on a first start) and a date stored 10 days
            ' back, TotalDays is 10.
            lts_diff = ld_today.Subtract(ld_init_date)

            ' The test is strictly greater than. At exactly 30 days the Else branch runs and
            ' reports 0 days; at 31 days the trial has expired.
            If lts_diff.TotalDays > c_trial_days Then

                ' In the expired case only Exit is offered and gi_days is left unchanged.
                sn_registration.lbl_trail.Visible = True
                sn_registration.lbl_trail.Text = "Your trial period has expired!"
                sn_registration.txt_email.Enabled = True
                sn_registration.txt_code.Enabled = True
                sn_registration.btn_ok.Visible = False
                sn_registration.btn_exit.Visible = True
                sn_registration.Show()
                Me.Enabled = False

            Else

                sn_registration.btn_ok.Visible = True
                sn_registration.btn_exit.Visible = False
                ' Days left are 30 − 10 = 20 in the example above. The value is kept in gi_days,
                ' which the Help > Registration menu shows again.
                gi_days = CInt(c_trial_days - lts_diff.TotalDays)
                sn_registration.lbl_trail.Visible = True
                sn_registration.lbl_trail.Text = "You have " & gi_days & " days remaining!"
                sn_registration.txt_email.Enabled = True
                sn_registration.txt_code.Enabled = True
                sn_registration.btn_ok.Text = "Trial"
                sn_registration.Show()
                Me.Enabled = False

            End If
        Else
            ' With no start date stored, this is a first start: the full trial is granted and
            ' today's date is recorded, encoded like the name.
            sn_registration.btn_ok.Visible = True
            sn_registration.btn_exit.Visible = False
            gi_days = c_trial_days

            ' If there is no key write one.
            f_set_registry_key(f_simple_encrypt(c_reg_key_initdate), f_simple_encrypt(Today))

            sn_registration.lbl_trail.Visible = True
            sn_registration.lbl_trail.Text = "You have " & gi_days & " days remaining!"
            sn_registration.txt_email.Enabled = True
            sn_registration.txt_code.Enabled = True
            sn_registration.btn_ok.Text = "Trial"
            sn_registration.Show()
            Me.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Returns the Base64 of the string's ASCII bytes, and ASCII.GetBytes turns non-ASCII
    ''' characters into '?'. The Catch only rethrows, so a Nothing argument still raises
    ''' ArgumentNullException to the caller. Both value names and values go through here.
    ''' </summary>
    Public Function f_simple_encrypt(ByVal asEncryptString As String) As String

        Try
            Dim bToEncrypt() As Byte
            Dim sEncrypted As String

            bToEncrypt = System.Text.ASCIIEncoding.ASCII.GetBytes(asEncryptString)

            sEncrypted = System.Convert.ToBase64String(bToEncrypt)

            Return sEncrypted

        Catch
            Throw
        End Try

    End Function


    ''' <summary>
    ''' Reverses f_simple_encrypt, turning Base64 text back into ASCII. Invalid Base64 throws
    ''' FormatException and Nothing throws ArgumentNullException; both are rethrown for the caller,
    ''' and f_get_registry_key turns them into "".
    ''' </summary>
    Public Function f_simple_decrypt(ByVal asDecryptString As String) As String

        Try
            Dim bBytes() As Byte
            Dim sDecrypted As String

            bBytes = System.Convert.FromBase64String(asDecryptString)

            sDecrypted = System.Text.ASCIIEncoding.ASCII.GetString(bBytes)

            Return sDecrypted

        Catch
            Throw
        End Try

    End Function

    Private Sub tsmi_exit_Click(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles tsmi_exit.Click

        ' Application.Exit closes every open form, including a visible registration dialog.
        Application.Exit()
    End Sub

    Private Sub tsmi_contents_Click(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles tsmi_contents.Click

        Dim ls_pdf_location As String

        ' The help PDF is expected beside the executable. Process.Start hands it to the shell,
        ' which opens it with the associated viewer and throws if the file is missing.
        ls_pdf_location = Application.StartupPath & "\ZenraRen.pdf"

        Process.Start(ls_pdf_location)

    End Sub

    Private Sub tsmi_website_Click(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles tsmi_website.Click

        ' Opens the web site through the shell in the default browser.
        Process.Start("http://www.valvovo.example/")

    End Sub

    Private Sub tsmi_about_Click(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles tsmi_about.Click

        sn_about.Show()

    End Sub

    Private Sub tsmi_registration_Click(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles tsmi_registration.Click


        ' Here the dialog's button reads OK instead of the Trial text set at start.
        sn_registration.Show()
        sn_registration.btn_ok.Text = "OK"

        ' Any gi_days other than -1 gives the trial layout, with the days left and the code and
        ' register buttons. A gi_days of -1 gives the registered layout, with the stored pair
        ' shown read-only.
        If gi_days <> "-1" Then
            sn_registration.lbl_trail.Visible = True
            sn_registration.lbl_trail.Text = "You have " & gi_days & " days remaining!"
            sn_registration.txt_email.Enabled = True
            sn_registration.txt_code.Enabled = True
            sn_registration.btn_exit.Visible = False
            sn_registration.btn_code.Visible = True
            sn_registration.btn_register.Visible = True

        Else
            sn_registration.txt_email.Text = f_get_registry_key(c_reg_key_regemail)
            sn_registration.txt_code.Text = f_get_registry_key(c_reg_key_regcode)
            sn_registration.txt_email.Enabled = False
            sn_registration.txt_code.Enabled = False
            sn_registration.btn_code.Visible = False
            sn_registration.btn_register.Visible = False

            sn_registration.lbl_trail.Visible = False
            sn_registration.txt_email.Enabled = False
            sn_registration.txt_code.Enabled = False
            sn_registration.btn_exit.Visible = False
            sn_registration.lbl_description.Visible = False

            ' The registered layout also re-enables the main window.
            Me.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Opens one animation window. An as_288x216_yn of "Y" uses the 288x216 form and any other
    ''' value uses the 216x288 form; as_descr goes to that form's status label.
    ''' </summary>
    Private Sub p_show_animation(ByVal as_filename As String, ByVal as_descr As String, ByVal as_288x216_yn As String)

        ' Closing both first leaves at most one animation open. A closed default form instance is
        ' disposed and the next access by its name creates a fresh one, so the properties below
        ' land on a new window.
        sn_animation_288x216.Close()
        sn_animation_216x288.Close()

        If as_288x216_yn = "Y" Then
            sn_animation_288x216.local_pic_name = as_filename
            sn_animation_288x216.tssl_288x216.Text = as_descr
            sn_animation_288x216.Show()
        Else
            sn_animation_216x288.local_pic_name = as_filename
            sn_animation_216x288.tssl_216x288.Text = as_descr
            sn_animation_216x288.Show()
        End If
    End Sub

    ''' <summary>
    ''' Start-up order matters: food groups load first, then the tree's first leaf is selected so
    ''' AfterSelect shows its page, and finally the registration state decides whether the trial
    ''' dialog locks the window.
    ''' </summary>
    Private Sub sn_main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ta_fd_group.Fill(Ds_fd_group.FD_GROUP)
        tv_main.Nodes.Item(0).Expand()
        ' Setting SelectedNode raises AfterSelect, which shows this level-2 node's page. The root
        ' must have a child that itself has a child, or Item(0) throws.
        tv_main.SelectedNode = tv_main.Nodes.Item(0).Nodes.Item(0).Nodes.Item(0)
        tv_main.Select()

        If Not f_is_registered() Then
            sn_registration.gs_registered_yn = "N"

            f_date_checker()
        Else
            ' When registered, the dialog receives the stored pair read-only and is closed without
            ' ever being shown.
            sn_registration.txt_email.Text = f_get_registry_key(c_reg_key_regemail)
            sn_registration.txt_code.Text = f_get_registry_key(c_reg_key_regcode)
            sn_registration.txt_email.Enabled = False
            sn_registration.txt_code.Enabled = False
            sn_registration.lbl_description.Visible = False
            sn_registration.gs_registered_yn = "Y"
            sn_registration.Close()
        End If

    End Sub

    ''' <summary>
    ''' Shows the tab page that matches the chosen node. A level-0 node stands for its first
    ''' grandchild and a level-1 node for its first child, so the target is always a leaf, and those
    ''' children must exist.
    ''' </summary>
    Private Sub tv_main_AfterSelect(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tv_main.AfterSelect

        Dim l_node As TreeNode = e.Node
        Dim l_tabpage As TabPage

        If e.Node.Level = 0 Then
            l_node = e.Node.Nodes.Item(0).Nodes.Item(0)
        ElseIf e.Node.Level = 1 Then
            l_node = e.Node.Nodes.Item(0)
        End If

        ' ToList takes a snapshot, because setting Parent moves a page out of the collection being
        ' looped. The page whose Text equals the leaf's Text stays and is selected; all others
        ' move to tc_hidden.
        For Each l_tabpage In tc_main.TabPages.Cast(Of TabPage).ToList()
            If l_tabpage.Text = l_node.Text Then
                l_tabpage.Parent = tc_main
                tc_main.SelectedTab = l_tabpage
            Else
                l_tabpage.Parent = tc_hidden
            End If
        Next

        ' This second pass brings the matching page back from tc_hidden. After both loops tc_main
        ' holds only pages titled like the leaf.
        For Each l_tabpage In tc_hidden.TabPages.Cast(Of TabPage).ToList()
            If l_tabpage.Text = l_node.Text Then
                l_tabpage.Parent = tc_main
                tc_main.SelectedTab = l_tabpage
            Else
                l_tabpage.Parent = tc_hidden
            End If
        Next

        ' Levels 0 and 1 show the chosen node's own text in the status bar, for example
        ' "Supplements", rather than the page title.
        If e.Node.Level < 2 Then
            tssl_main.Text = tv_main.SelectedNode.Text
        End If


        ' A section node loads the HTML of its first page itself, since the leaf branch below runs
        ' only for level 2 and deeper: Stretch loads Stretch Tips and Supplements loads Body Tone.
        If e.Node.Level = 1 Then

            If tv_main.SelectedNode.Text = "Stretch" Then
                p_load_html(wb_stretch_tips, "Stretch Tips")
            ElseIf tv_main.SelectedNode.Text = "Nutrition" Then
                p_load_html(wb_nutritional_tips, "Nutritional Tips")
            ElseIf tv_main.SelectedNode.Text = "Meal Plans" Then
                p_load_html(wb_cooking_tips, "Cooking Tips")
            ElseIf tv_main.SelectedNode.Text = "Supplements" Then
                p_load_html(wb_body_tone, "Body Tone")
            End If

        End If

        If e.Node.Level > 1 Then
            ' A ToolStrip label treats & as a mnemonic prefix, so it is doubled: "Protein & Carb
            ' Blend" becomes "Protein && Carb Blend", which displays a single ampersand.
            tssl_main.Text = Replace(tc_main.SelectedTab.Text, "&", "&&")

            If tc_main.SelectedTab.Text = "Stretch Tips" Then
                p_load_html(wb_stretch_tips, "Stretch Tips")
            ElseIf tc_main.SelectedTab.Text = "Nutritional Tips" Then
                p_load_html(wb_nutritional_tips, "Nutritional Tips")
            ElseIf tc_main.SelectedTab.Text = "Cooking Tips" Then
                p_load_html(wb_cooking_tips, "Cooking Tips")
            ElseIf tc_main.SelectedTab.Text = "Fat Loss" Then
                p_load_html(wb_fat_loss, "Fat Loss")
            ElseIf tc_main.SelectedTab.Text = "Lean Muscle" Then
                p_load_html(wb_lean_muscle, "Lean Muscle")
            ElseIf tc_main.SelectedTab.Text = "Shopping List" Then
                p_load_html(wb_shopping_list, "Shopping List")
            ElseIf tc_main.SelectedTab.Text = "Body Tone" Then
                p_load_html(wb_body_tone, "Body Tone")
            ElseIf tc_main.SelectedTab.Text = "Endurance Products" Then
                p_load_html(wb_endurance_products, "Endurance Products")
            ElseIf tc_main.SelectedTab.Text = "Functional Foods" Then
                p_load_html(wb_functional_foods, "Functional Foods")
            ElseIf tc_main.SelectedTab.Text = "Healthy Body" Then
                p_load_html(wb_healthy_body, "Healthy Body")
            ElseIf tc_main.SelectedTab.Text = "High Protein Powders" Then
                p_load_html(wb_high_protein_powders, "High Protein Powders")
            ElseIf tc_main.SelectedTab.Text = "Joint Products" Then
                p_load_html(wb_joint_products, "Joint Products")
            ElseIf tc_main.SelectedTab.Text = "Muscle Up" Then
                p_load_html(wb_muscle_up, "Muscle Up")
            ElseIf tc_main.SelectedTab.Text = "Non Soy Products" Then
                p_load_html(wb_non_soy_products, "Non Soy Products")
            ElseIf tc_main.SelectedTab.Text = "Protein & Carb Blend" Then
                p_load_html(wb_protein_carb_blend, "Protein & Carb Blend")
            ElseIf tc_main.SelectedTab.Text = "Sports Products" Then
                p_load_html(wb_sports_products, "Sports Products")
            ElseIf tc_main.SelectedTab.Text = "Tri Action Protein" Then
                p_load_html(wb_tri_action_protein, "Tri Action Protein")
            ElseIf tc_main.SelectedTab.Text = "Vegetable Proteins Soy" Then
                p_load_html(wb_vegetable_proteins_soy, "Vegetable Proteins Soy")

            ElseIf tc_main.SelectedTab.Text = "Food Composition" Then

                ' Food Composition refreshes its data on every visit: the groups reload, then the
                ' item list is rebuilt, then the nutrient list.
                ta_fd_group.Fill(Ds_fd_group.FD_GROUP)
                p_update_item_list()
                p_update_nutri_list()

            End If

        End If

    End Sub

End Class
