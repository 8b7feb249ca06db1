Public Class sn_registration

    'I chose constants because these can never change
    Const c_trial_days As Integer = 30

    'Define registry key string constants
    Const c_reg_key_initdate As String = "InitDateSNM"
    Const c_reg_key_regemail As String = "RegEmailSNM"
    Const c_reg_key_regcode As String = "RegCodeSNM"
    ''' <summary>
    ''' The suffix is appended to the entered ID both when checking and when storing, so the stored
    ''' ID always ends with it.
    ''' </summary>
    Const c_code As String = "SNM"
    Public gs_registered_yn As String

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        ' Only the trial branch in FormClosing sets this text.
        If sn_main.Enabled = False And btn_ok.Text = "Trial" Then
            sn_main.Enabled = True  'Enable main screen validated user through the form handling
        End If
        Me.Close()
    End Sub

    Private Sub btn_register_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_register.Click
        If Trim(txt_email.Text) = "" Or Trim(txt_code.Text) = "" Then
            MessageBox.Show("The combination of Email and Code is invalid!  Please contact support@vendor.example for assistance!", "Stretch & Nutrition")
            Exit Sub
        End If

        'Check and verify the reg key information
        If sn_main.f_reg_key_ok(txt_email.Text & c_code, txt_code.Text) = True Then
            ' Key names and values both go through f_simple_encrypt, so readers must apply the
            ' same step.
            sn_main.f_set_registry_key(sn_main.f_simple_encrypt(c_reg_key_regemail), sn_main.f_simple_encrypt(txt_email.Text & c_code))
            sn_main.f_set_registry_key(sn_main.f_simple_encrypt(c_reg_key_regcode), sn_main.f_simple_encrypt(txt_code.Text))
            sn_main.gi_days = -1  'Reset the trial period indicator... once the customer is registered it is no longer applicable, length -1 will prevent message from being displayed.
            ' Close raises FormClosing, which applies the trial rules only while this is "N", so
            ' it must be set before Close.
            gs_registered_yn = "Y"
            sn_main.Enabled = True  'Enable main screen validated user through the form handling
            Me.Close()
        Else
            'Inform the user of the issue to be dealt with
            MessageBox.Show("The combination of Email and Code is invalid!  Please contact support@vendor.example for assistance!", "Stretch & Nutrition")
        End If
    End Sub

    Private Sub btn_code_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_code.Click
        'Take the user to the web page that will sell the code.  Use the default browser.
        System.Diagnostics.Process.Start("http://www.vendor.example/register.html")
    End Sub

    Private Sub btn_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_exit.Click
        'Exit the program.
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Runs on every close, including the one after registering. Any value other than "N", Nothing
    ''' included, skips the trial rules.
    ''' </summary>
    Private Sub sn_registration_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'If closing form has the user been unable to produce a validated registration code?
        Dim initdate As Date       'Captures the date the system stores as when the software was first installed.
        Dim days As TimeSpan       'Captures the days between install and launch.

        ' Under Mono, Application.Exit closes and disposes sn_main before this form's FormClosing
        ' runs, and reading sn_main here would make a new one: the program is ending anyway.
        If e.CloseReason = CloseReason.ApplicationExitCall Then Exit Sub

        ' The stored value must be a date string CDate can read in the current culture, or the
        ' conversion throws.
        initdate = CDate(sn_main.f_get_registry_key(c_reg_key_initdate))
        ' Today has no time part, so TotalDays is whole when the stored date has none either.
        days = Today.Subtract(initdate)

        'Verify if the user has registered
        If gs_registered_yn = "N" Then
            'Verify if the time has lapsed or if the user is within the allotted time frame set by the developer.
            sn_main.gi_days = CInt(c_trial_days - days.TotalDays)
            ' Example: installed 10 days ago gives 30 - 10 = 20 days remaining. On day 30 it shows
            ' 0, and from day 31 on the lapsed branch below applies.
            If sn_main.gi_days <> -1 And days.TotalDays <= c_trial_days Then
                btn_ok.Visible = True
                btn_exit.Visible = False
                lbl_trail.Visible = True
                lbl_trail.Text = "You have " & sn_main.gi_days & " days remaining!"
                txt_email.Enabled = True
                txt_code.Enabled = True
                btn_ok.Text = "Trial"
                sn_main.Enabled = True           'Allow the user to continue into the program, validated with trial period
            ElseIf days.TotalDays > c_trial_days Then
                'Verify if the user is unregistered and time lapsed.
                If gs_registered_yn = "N" Then Application.Exit()  'Time lapsed and unregistered, exit the code.  Force the user to buy a reg. code.
            End If
        End If
    End Sub
End Class
