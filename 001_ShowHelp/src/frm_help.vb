''' <summary>
''' Lets the user open a help topic in Marathi, Hindi or English, either as a page of a compiled
''' HTML help file or as a video. The two mode radio buttons refill the topic combo with the list
''' for that mode, and the voice mode also forces Marathi. The Show click builds a path under the
''' startup folder from the mode, the language and the chosen topic, and stores it in
''' getHelpFileName. It checks that the file exists, then hands off to the text opener, which reads
''' that field, or to the video opener. Text topics are first renamed to the page names the help
''' file uses.
''' </summary>
Public Class frm_help
    ''' <summary>
    ''' Path built by the latest Show click. Open_TextHelpFile reads it instead of taking it as an
    ''' argument, so it must be set and checked to exist before that call. If no language button is
    ''' checked, the field keeps whatever the previous click left in it.
    ''' </summary>
    Dim getHelpFileName As String

    Private Sub frm_help_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        call_design()
        ' Keeps the help window above other windows while the user picks a topic.
        Me.TopMost = True
    End Sub
    Private Sub call_design()
    End Sub
    Private Sub cmd_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Close.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Does nothing when neither mode button is checked.
    ''' </summary>
    Private Sub cmd_Show_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Show.Click
        Dim lang As String = ""
        ' Trim drops the trailing space of entries such as "Reinstallation or uninstall ", so the
        ' text page becomes "/Reinstallation or uninstall.htm".
        Dim helptopic As String = Trim(cmb_helpTopics.Text)
        ' Translates a displayed text-help name into the page name inside the help file. Only one
        ' branch runs, so a target is never mapped again: "Account Display" becomes "Book Display"
        ' and stops there, although picking "Book Display" itself gives "Day Book". Names with no
        ' branch, such as "Item Master", pass through unchanged.
        If helptopic = "Supplier Information" Then
            helptopic = "Customer"
        ElseIf helptopic = "Karagir Information" Then
            helptopic = "Supplier"
        ElseIf helptopic = "Customer Information" Then
            helptopic = "Manufacturer"
        ElseIf helptopic = "Sales Weightwise" Then
            helptopic = "Sales Order"
        ElseIf helptopic = "Sales Wholesale" Then
            helptopic = "Sales Invoice"
        ElseIf helptopic = "Sales Retail" Then
            helptopic = "Sales Challan"
        ElseIf helptopic = "Purchase Invoice" Then
            helptopic = "Sales Return"
        ElseIf helptopic = "Purchase Return" Then
            helptopic = "Purchase Order"
        ElseIf helptopic = "Karagir In" Then
            helptopic = "Purchase Challan"
        ElseIf helptopic = "Karagir Out" Then
            helptopic = "Purchase Invoice"
        ElseIf helptopic = "New Order" Then
            helptopic = "Purchase Return"
        ElseIf helptopic = "Old Gold Purchase" Then
            helptopic = "Stock IN"
        ElseIf helptopic = "Repair Out" Then
            helptopic = "Stock Conversion"
        ElseIf helptopic = "Stock In" Then
            helptopic = "Godown Transfer"
        ElseIf helptopic = "Total Stock" Then
            helptopic = "Master Reports"
        ElseIf helptopic = "Account Display" Then
            helptopic = "Book Display"
        ElseIf helptopic = "Account Display One" Then
            helptopic = "Cash Book"
        ElseIf helptopic = "Book Display" Then
            helptopic = "Day Book"
        ElseIf helptopic = "System Setting" Then
            helptopic = "Calculator"
        ElseIf helptopic = "Day Book" Then
            helptopic = "Send E-mail"
        ElseIf helptopic = "Rate Graph" Then
            helptopic = "About Us"
        ElseIf helptopic = "About Us" Then
            helptopic = "Settingmenu"
        ElseIf helptopic = "Tray Display" Then
            helptopic = "Shortcuts"
        End If

        ' Example: Marathi with "Sales Retail" opens StartupPath +
        ' "/Help/TorriRex24CaratJewel_Marathi.chm" at page "/Sales Challan.htm".
        If Me.rdo_texthelp.Checked = True Then
            ' Picks the .chm for the checked language; lang is set with it and passed on together
            ' with the topic.
            If Me.rdo_marathi.Checked = True Then
                lang = "Marathi"
                getHelpFileName = Application.StartupPath + "/Help/TorriRex24CaratJewel_Marathi.chm"
            ElseIf Me.rdo_hindi.Checked = True Then
                lang = "Hindi"
                getHelpFileName = Application.StartupPath + "/Help/TorriRex24CaratJewel_Hindi.chm"
            ElseIf Me.rdo_english.Checked = True Then
                lang = "English"
                getHelpFileName = Application.StartupPath + "/Help/TorriRex24CaratJewel_Eng.chm"
            End If
            ' Checked before any help call, so a missing language file only shows the error box
            ' and nothing is opened.
            If Not IO.File.Exists(getHelpFileName) Then
                MessageBox.Show("Help File not found", "TorriRex 24CaratJewel Ver.3.0", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            Open_TextHelpFile(lang, Trim(helptopic))
        ElseIf Me.rdo_voicehelp.Checked = True Then
            ' Video names come from the raw combo text, not the renamed topic. Only Marathi strips
            ' spaces: "Sales Challan" opens "\Help\VoiceHelp\Marathi\SalesChallan.wmv", while
            ' Hindi opens "\Help\VoiceHelp\Hindi\Sales Challan.wmv".
            If Me.rdo_marathi.Checked = True Then
                getHelpFileName = Application.StartupPath + "\Help\VoiceHelp\Marathi\" + Trim(cmb_helpTopics.Text).Replace(" ", "") + ".wmv"
            ElseIf Me.rdo_hindi.Checked = True Then
                getHelpFileName = Application.StartupPath + "\Help\VoiceHelp\Hindi\" + Trim(cmb_helpTopics.Text) + ".wmv"
            ElseIf Me.rdo_english.Checked = True Then
                getHelpFileName = Application.StartupPath + "\Help\VoiceHelp\English\" + Trim(cmb_helpTopics.Text) + ".wmv"
            End If
            ' Same existence check as the text branch, so the player is only started for a file
            ' that is present.
            If Not IO.File.Exists(getHelpFileName) Then
                MessageBox.Show("Help File not found", "TorriRex 24CaratJewel Ver.3.0", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            open_videohelpfile(getHelpFileName)
        End If
    End Sub
    ''' <summary>
    ''' Relies on getHelpFileName having been set and checked by cmd_Show_Click. The topic becomes a
    ''' page path by adding a leading slash and ".htm", so "Cash Book" opens "/Cash Book.htm".
    ''' </summary>
    Private Sub Open_TextHelpFile(ByVal language As String, ByVal helptopic As String)
        ' With no topic picked, the help file opens at its "/TorriRex Software.htm" page.
        If helptopic <> "" Then
            ' Both calls target the same page, first with the Topic navigator and then through the
            ' overload that takes the page as a keyword.
            Help.ShowHelp(Me, getHelpFileName, HelpNavigator.Topic, "/" + helptopic + ".htm")
            Help.ShowHelp(Me, getHelpFileName, "/" + helptopic + ".htm")
        Else
            Help.ShowHelp(Me, getHelpFileName, HelpNavigator.Topic, "/TorriRex Software.htm")
            Help.ShowHelp(Me, getHelpFileName, "/TorriRex Software.htm")
        End If
    End Sub
    ''' <summary>
    ''' Shows the WMP control, gives it the path already checked to exist, sets stretchToFit on it
    ''' and then closes this form.
    ''' </summary>
    Private Sub open_videohelpfile(ByVal filename As String)

        Me.WMP.Show()
        Me.WMP.openPlayer(filename)
        Me.WMP.stretchToFit = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' Names here are the labels the renaming chain in cmd_Show_Click expects. Changing an entry
    ''' without changing that chain makes Show look for a page under the new label.
    ''' </summary>
    Private Sub fill_texthelptopics()
        ' Clearing first keeps the other mode's topics from staying in the combo.
        Me.cmb_helpTopics.Items.Clear()
        Me.cmb_helpTopics.Items.Add("About TorriRex1")

        Me.cmb_helpTopics.Items.Add("Support and Service")
        Me.cmb_helpTopics.Items.Add("Terms and Conditions")

        Me.cmb_helpTopics.Items.Add("Introduction")
        Me.cmb_helpTopics.Items.Add("Getting Started")
        Me.cmb_helpTopics.Items.Add("Manual Backup")
        Me.cmb_helpTopics.Items.Add("Reinstallation or uninstall ")

        Me.cmb_helpTopics.Items.Add("Item Master")
        Me.cmb_helpTopics.Items.Add("Supplier Information")
        Me.cmb_helpTopics.Items.Add("Karagir Information")
        Me.cmb_helpTopics.Items.Add("Customer Information")
        Me.cmb_helpTopics.Items.Add("New Salesman")
        Me.cmb_helpTopics.Items.Add("New User")
        Me.cmb_helpTopics.Items.Add("Self Information")
        Me.cmb_helpTopics.Items.Add("User Information")
        Me.cmb_helpTopics.Items.Add("Logg Off")

        Me.cmb_helpTopics.Items.Add("Sales Weightwise")
        Me.cmb_helpTopics.Items.Add("Sales Retail")
        Me.cmb_helpTopics.Items.Add("Sales Wholesale")
        Me.cmb_helpTopics.Items.Add("Purchase Invoice")
        Me.cmb_helpTopics.Items.Add("Purchase Return")
        Me.cmb_helpTopics.Items.Add("Karagir In")
        Me.cmb_helpTopics.Items.Add("Karagir Out")
        Me.cmb_helpTopics.Items.Add("New Order")
        Me.cmb_helpTopics.Items.Add("Old Gold Purchase")
        Me.cmb_helpTopics.Items.Add("Repair In")
        Me.cmb_helpTopics.Items.Add("Repair Out")
        Me.cmb_helpTopics.Items.Add("Karagir Repair In")
        Me.cmb_helpTopics.Items.Add("Stock In")
        Me.cmb_helpTopics.Items.Add("Stock Out")
        Me.cmb_helpTopics.Items.Add("Total Stock")
        Me.cmb_helpTopics.Items.Add("Item Ledger")

        Me.cmb_helpTopics.Items.Add("Voucher Payment")
        Me.cmb_helpTopics.Items.Add("Voucher Recceipt")
        Me.cmb_helpTopics.Items.Add("Journal Entry")
        Me.cmb_helpTopics.Items.Add("Bank Deposits")
        Me.cmb_helpTopics.Items.Add("Bank WIthdraw")
        Me.cmb_helpTopics.Items.Add("Account Master")
        Me.cmb_helpTopics.Items.Add("Account Display")
        Me.cmb_helpTopics.Items.Add("Account Display One")
        Me.cmb_helpTopics.Items.Add("Book Display")
        Me.cmb_helpTopics.Items.Add("Trial Balance")
        Me.cmb_helpTopics.Items.Add("Trading and Profit & Loss Account")
        Me.cmb_helpTopics.Items.Add("Balance Sheet")
        Me.cmb_helpTopics.Items.Add("Delete_Modified Entries")

        Me.cmb_helpTopics.Items.Add("Send SMS")
        Me.cmb_helpTopics.Items.Add("System Setting")
        Me.cmb_helpTopics.Items.Add("Settingmenu")
        Me.cmb_helpTopics.Items.Add("About Us")
        Me.cmb_helpTopics.Items.Add("Day Book")
        Me.cmb_helpTopics.Items.Add("FAQ")
        Me.cmb_helpTopics.Items.Add("Item Type")
        Me.cmb_helpTopics.Items.Add("frm_SalesRetailWT")
        Me.cmb_helpTopics.Items.Add("Rate Graph")
        Me.cmb_helpTopics.Items.Add("Shortcuts")
        Me.cmb_helpTopics.Items.Add("Tray Display")
        ' Sorted makes the combo alphabetical, so the order of the Add calls does not decide the
        ' displayed order.
        Me.cmb_helpTopics.Sorted = True
    End Sub
    ''' <summary>
    ''' Unlike the text list, these names are not renamed on Show. Each must be a .wmv base name in
    ''' the chosen language folder, written without spaces for Marathi.
    ''' </summary>
    Private Sub fill_voicehelptopics()
        Me.cmb_helpTopics.Items.Clear()
        Me.cmb_helpTopics.Items.Add("About TorriRex")

        Me.cmb_helpTopics.Items.Add("Support and Service")
        Me.cmb_helpTopics.Items.Add("Terms and Conditions")

        Me.cmb_helpTopics.Items.Add("Introduction")
        Me.cmb_helpTopics.Items.Add("Getting Started")
        Me.cmb_helpTopics.Items.Add("Manual Backup")
        Me.cmb_helpTopics.Items.Add("Reinstallation or uninstall ")

        Me.cmb_helpTopics.Items.Add("Item Master")
        Me.cmb_helpTopics.Items.Add("Customer")
        Me.cmb_helpTopics.Items.Add("Supplier")
        Me.cmb_helpTopics.Items.Add("Manufacturer")
        Me.cmb_helpTopics.Items.Add("New Salesman")
        Me.cmb_helpTopics.Items.Add("New User")
        Me.cmb_helpTopics.Items.Add("Self Information")
        Me.cmb_helpTopics.Items.Add("User Information")
        Me.cmb_helpTopics.Items.Add("Logg Off")

        Me.cmb_helpTopics.Items.Add("Sales Order")
        Me.cmb_helpTopics.Items.Add("Sales Challan")
        Me.cmb_helpTopics.Items.Add("Sales Invoice")
        Me.cmb_helpTopics.Items.Add("Sales Return")
        Me.cmb_helpTopics.Items.Add("Purchase Order")
        Me.cmb_helpTopics.Items.Add("Purchase Challan")
        Me.cmb_helpTopics.Items.Add("Purchase Invoice")
        Me.cmb_helpTopics.Items.Add("Purchase Return")
        Me.cmb_helpTopics.Items.Add("Stock IN")
        Me.cmb_helpTopics.Items.Add("Repair In")
        Me.cmb_helpTopics.Items.Add("Stock Conversion")
        Me.cmb_helpTopics.Items.Add("Karagir Repair In")
        Me.cmb_helpTopics.Items.Add("Godown Transfer")
        Me.cmb_helpTopics.Items.Add("Stock Out")

        Me.cmb_helpTopics.Items.Add("Master Reports")
        Me.cmb_helpTopics.Items.Add("Item Ledger")

        Me.cmb_helpTopics.Items.Add("Voucher Payment")
        Me.cmb_helpTopics.Items.Add("Voucher Recceipt")
        Me.cmb_helpTopics.Items.Add("Journal Entry")
        Me.cmb_helpTopics.Items.Add("Bank Deposits")
        Me.cmb_helpTopics.Items.Add("Bank WIthdraw")
        Me.cmb_helpTopics.Items.Add("Account Master")
        Me.cmb_helpTopics.Items.Add("Book Display")
        Me.cmb_helpTopics.Items.Add("Cash Book")
        Me.cmb_helpTopics.Items.Add("Day Book")
        Me.cmb_helpTopics.Items.Add("Trial Balance")
        Me.cmb_helpTopics.Items.Add("Trading and Profit & Loss Account")
        Me.cmb_helpTopics.Items.Add("Balance Sheet")
        Me.cmb_helpTopics.Items.Add("Delete_Modified Entries")

        Me.cmb_helpTopics.Items.Add("Crop Detail")
        Me.cmb_helpTopics.Items.Add("Go To Customer")
        Me.cmb_helpTopics.Items.Add("Send SMS")
        Me.cmb_helpTopics.Items.Add("Calculator")
        Me.cmb_helpTopics.Items.Add("Settingmenu")
        Me.cmb_helpTopics.Items.Add("Check Updates")
        Me.cmb_helpTopics.Items.Add("Shortcuts")
        Me.cmb_helpTopics.Items.Add("Send E-mail")
        Me.cmb_helpTopics.Items.Add("FAQ")
        Me.cmb_helpTopics.Items.Add("Item Type")
        Me.cmb_helpTopics.Items.Add("frm_SalesRetailWT")

        Me.cmb_helpTopics.Items.Add("About Us")
        Me.cmb_helpTopics.Items.Add("Shortcuts")

        Me.cmb_helpTopics.Sorted = True
    End Sub
    ''' <summary>
    ''' CheckedChanged also fires on the button that becomes unchecked. The test makes only the
    ''' newly checked mode refill the list.
    ''' </summary>
    Private Sub rdo_texthelp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdo_texthelp.CheckedChanged
        If Me.rdo_texthelp.Checked = True Then
            fill_texthelptopics()
        End If
    End Sub
    ''' <summary>
    ''' Switching to voice forces Marathi before the list is refilled. A Show click right after
    ''' therefore uses the Marathi folder, where spaces are removed from names.
    ''' </summary>
    Private Sub rdo_voicehelp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdo_voicehelp.CheckedChanged
        If Me.rdo_voicehelp.Checked = True Then
            rdo_marathi.Checked = True
            fill_voicehelptopics()
        End If
    End Sub
End Class
