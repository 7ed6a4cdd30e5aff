<script type="text/javascript">
    // Sets a control's value in the browser: a combo box renders as a select, a radio button
    // list as a table of inputs.
    function setRadVal(id, value) {
        var el = $('#' + id);
        if (el.is('select'))
            el.val(value);
        else
            el.find('input[value="' + value + '"]').prop('checked', true);
    }

    // Puts the usage tracking code editor's text into HiddenUsageTrackingCode, which Save stores.
    function copyTrackingCode() {
        $('#HiddenUsageTrackingCode').val(ace.edit('editor').getValue());
    }

    // Save and Save & Close: runs the page's validators (their summary says what is wrong) and
    // stops the postback when one fails. On Mono the validation functions belong to the form.
    function checkPageValid() {
        copyTrackingCode();
        var v = typeof Page_ClientValidate == 'function' ? window : document.getElementById('form1');
        return typeof v.Page_ClientValidate != 'function' || v.Page_ClientValidate();
    }

    // Hide passwords: shows the panel of the chosen mode (T set time, C complexity, L length).
    function showHidePasswordsOptions() {
        var mode = $('#HidePasswordsRadioButton input:checked').val();
        $('#HP_SetTime').toggle(mode == 'T');
        $('#HP_Complexity').toggle(mode == 'C');
        $('#HP_Length').toggle(mode == 'L');
    }

    // The mailbox account fields are shown only when sending through a mailbox.
    function showHideAccountSettings() {
        $('#MailboxSettings').toggle($('#UseMailboxtoSend input:checked').val() == 'True');
    }

    // Test email: 'Start' when the button is clicked, 'Finished' once the server has sent it.
    function TestEmailSettings(state) {
        if (state == 'Start') {
            $('#TestButton').text('Sending Test Email...');
            $('body').css('cursor', 'wait');
        }
        else
            alert('The test email has been sent to your email address.');
    }

    // After a save; 'True' (Save & Close) then leaves the page.
    function SystemSettingsSaved(close) {
        alert('The System Settings have been saved.');
        if (close == 'True')
            window.location.href = '/';
    }

    // Mobile access on: the default mobile permission can be chosen. Off: it is set to No and
    // locked.
    function mobileAccessClicked() {
        if ($('#MobileAccessEnabled input:checked').val() == 'True') {
            $("#").find('input').prop('disabled', 'disabled');
        }
    }
</script>

<script type="text/javascript">
    // Logos: title (1), dialog (2), mobile (3). Save reads Hidden<Name>LogoFileName and stores the
    // logo when <Name>LogoChanged is "True"; a blank name restores the default logo.
    var logos = {
        1: ['PasswordstateLogo', 'Title', '/images/logos/', 'passwordstate_logo.png'],
        2: ['DialogLogo', 'Dialog', '/images/logos/', 'dialog_logo.png'],
        3: ['MobileLogo', 'Mobile', '/mobile/images/', 'mobilelogo.png']
    };
    var logoTypes = /\.(png|gif|jpg)$/i;

    function setLogo(n, name, changed, src) {
        var l = logos[n], img = $('#' + l[0]);
        if (img.data('src') === undefined)
            img.data('src', img.attr('src'));
        $('#Hidden' + l[1] + 'LogoFileName').val(name);
        $('#' + l[1] + 'LogoChanged').val(changed);
        img.attr('src', src || img.data('src'));
    }

    // The preview shows the chosen file; Save stores it from the logo folder.
    function logoUploaded(n, sender, args) {
        var name = args.get_fileName(), files = document.getElementById(sender.get_id()).files;
        if (logoTypes.test(name))
            setLogo(n, name, 'True', files && files[0] ? URL.createObjectURL(files[0]) : logos[n][2] + name);
    }

    function onFileSelected(sender, args) {
        if (!logoTypes.test(args.get_fileName()))
            onUploadFailed(sender, args);
    }

    function onUploadFailed(sender, args) {
        alert('The logo could not be uploaded. Please choose a .png, .gif or .jpg file.');
    }

    // The previews are set here; no ajax request through  refreshes them.
    function onFileUploaded1(sender, args) { logoUploaded(1, sender, args); }
    function OnFileUploadRemoved1(sender, args) { setLogo(1, '', 'False'); }
    function restoreButton1Pressed(sender, args) { setLogo(1, '', 'True', logos[1][2] + logos[1][3]); }

    // Dialog logo (no request to  either).
    function onFileUploaded2(sender, args) { logoUploaded(2, sender, args); }
    function OnFileUploadRemoved2(sender, args) { setLogo(2, '', 'False'); }
    function restoreButton2Pressed(sender, args) { setLogo(2, '', 'True', logos[2][2] + logos[2][3]); }

    // Mobile logo (nor to ).
    function onFileUploaded3(sender, args) { logoUploaded(3, sender, args); }
    function OnFileUploadRemoved3(sender, args) { setLogo(3, '', 'False'); }
    function restoreButton3Pressed(sender, args) { setLogo(3, '', 'True', logos[3][2] + logos[3][3]); }

    // Usage tracking code: the editor starts from the code posted back in HiddenUsageTrackingCode,
    // else from its own content, and each change is copied back, so every postback carries it.
    $(function () {
        var code = $('#HiddenUsageTrackingCode'), ed = ace.edit('editor');
        if (code.val() != '')
            ed.setValue(code.val(), -1);
        copyTrackingCode();
        ed.on('change', copyTrackingCode);
    });
</script>
