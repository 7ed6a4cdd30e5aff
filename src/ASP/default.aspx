                <!-- End of Mobile Access Options Tab -->

                <!-- Beginning of Password List Options Tab -->
                    <div style="padding: 10px;">
                        <br />
                        Please select appropriate options for how Password Lists are used in Passwordstate.<br /><br /><br />

                        <strong>Allow users to export passwords from their Private Password Lists:</strong>&nbsp;
                        <asp:RadioButtonList id="ExportPrivatePasswordLists" runat="server" RepeatDirection="Horizontal">
                            <asp:ListItem Text="Yes" Value="True" Selected="True"></asp:ListItem>
                            <asp:ListItem Text="No" Value="False"></asp:ListItem>
                        </asp:RadioButtonList>

                        <br /><br />

                        <strong>Allow Password List Administrators to export passwords from Shared Password Lists:</strong>&nbsp;
                        <asp:RadioButtonList id="ExportSharedPasswordLists" runat="server" RepeatDirection="Horizontal">
                            <asp:ListItem Text="Yes" Value="True"></asp:ListItem>
                            <asp:ListItem Text="No" Value="False"></asp:ListItem>
                        </asp:RadioButtonList>

                        <br /><br />

                        <strong>Select which Code Page to use when Importing or Exporting data:</strong>&nbsp;
                        <br />
                        <telerik:RadComboBox ID="CodePage" runat="server">
                            <Items>
		                        <telerik:RadComboBoxItem runat="server" Text="Use Web Server Default Code Page" Value="0" />
		                        <telerik:RadComboBoxItem runat="server" Text="Arabic (864)" Value="IBM864" ToolTip="CodePage = IBM864" />
		                        <telerik:RadComboBoxItem runat="server" Text="Arabic (ASMO 708)" Value="ASMO-708" ToolTip="CodePage = ASMO-708" />
		                        <telerik:RadComboBoxItem runat="server" Text="Arabic (DOS)" Value="DOS-720" ToolTip="CodePage = DOS-720" />
		                        <telerik:RadComboBoxItem runat="server" Text="Arabic (ISO)" Value="iso-8859-6" ToolTip="CodePage = iso-8859-6" />
		                        <telerik:RadComboBoxItem runat="server" Text="Arabic (Mac)" Value="x-mac-arabic" ToolTip="CodePage = x-mac-arabic" />
		                        <telerik:RadComboBoxItem runat="server" Text="Arabic (Windows)" Value="windows-1256" ToolTip="CodePage = windows-1256" />
		                        <telerik:RadComboBoxItem runat="server" Text="Baltic (DOS)" Value="ibm775" ToolTip="CodePage = ibm775" />
		                        <telerik:RadComboBoxItem runat="server" Text="Baltic (ISO)" Value="iso-8859-4" ToolTip="CodePage = iso-8859-4" />
		                        <telerik:RadComboBoxItem runat="server" Text="Baltic (Windows)" Value="windows-1257" ToolTip="CodePage = windows-1257" />
		                        <telerik:RadComboBoxItem runat="server" Text="Central European (DOS)" Value="ibm852" ToolTip="CodePage = ibm852" />
		                        <telerik:RadComboBoxItem runat="server" Text="Central European (ISO)" Value="iso-8859-2" ToolTip="CodePage = iso-8859-2" />
		                        <telerik:RadComboBoxItem runat="server" Text="Central European (Mac)" Value="x-mac-ce" ToolTip="CodePage = x-mac-ce" />
		                        <telerik:RadComboBoxItem runat="server" Text="Central European (Windows)" Value="windows-1250" ToolTip="CodePage = windows-1250" />
		                        <telerik:RadComboBoxItem runat="server" Text="Chinese Simplified (EUC)" Value="EUC-CN" ToolTip="CodePage = EUC-CN" />
		                        <telerik:RadComboBoxItem runat="server" Text="Chinese Simplified (GB18030)" Value="GB18030" ToolTip="CodePage = GB18030" />
		                        <telerik:RadComboBoxItem runat="server" Text="Chinese Simplified (GB2312)" Value="gb2312" ToolTip="CodePage = gb2312" />
		                        <telerik:RadComboBoxItem runat="server" Text="Chinese Simplified (GB2312-80)" Value="x-cp20936" ToolTip="CodePage = x-cp20936" />
		                        <telerik:RadComboBoxItem runat="server" Text="Chinese Simplified (HZ)" Value="hz-gb-2312" ToolTip="CodePage = hz-gb-2312" />
		                        <telerik:RadComboBoxItem runat="server" Text="Chinese Simplified (ISO-2022)" Value="x-cp50227" ToolTip="CodePage = x-cp50227" />
		                        <telerik:RadComboBoxItem runat="server" Text="Chinese Simplified (Mac)" Value="x-mac-chinesesimp" ToolTip="CodePage = x-mac-chinesesimp" />
		                        <telerik:RadComboBoxItem runat="server" Text="Chinese Traditional (Big5)" Value="big5" ToolTip="CodePage = big5" />
		                        <telerik:RadComboBoxItem runat="server" Text="Chinese Traditional (CNS)" Value="x-Chinese-CNS" ToolTip="CodePage = x-Chinese-CNS" />
		                        <telerik:RadComboBoxItem runat="server" Text="Chinese Traditional (Eten)" Value="x-Chinese-Eten" ToolTip="CodePage = x-Chinese-Eten" />
		                        <telerik:RadComboBoxItem runat="server" Text="Chinese Traditional (Mac)" Value="x-mac-chinesetrad" ToolTip="CodePage = x-mac-chinesetrad" />
		                        <telerik:RadComboBoxItem runat="server" Text="Croatian (Mac)" Value="x-mac-croatian" ToolTip="CodePage = x-mac-croatian" />
		                        <telerik:RadComboBoxItem runat="server" Text="Cyrillic (DOS)" Value="cp866" ToolTip="CodePage = cp866" />
		                        <telerik:RadComboBoxItem runat="server" Text="Cyrillic (ISO)" Value="iso-8859-5" ToolTip="CodePage = iso-8859-5" />
		                        <telerik:RadComboBoxItem runat="server" Text="Cyrillic (KOI8-R)" Value="koi8-r" ToolTip="CodePage = koi8-r" />
		                        <telerik:RadComboBoxItem runat="server" Text="Cyrillic (KOI8-U)" Value="koi8-u" ToolTip="CodePage = koi8-u" />
                            </Items>
                        </telerik:RadComboBox>

                    </div>
                <!-- End of Password List Options Tab -->
