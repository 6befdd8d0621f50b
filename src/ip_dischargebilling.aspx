    <div id="divPatientRoomRent" class="RoomRentHide" runat="server">
        <asp:UpdatePanel ID="UpdatePanel7" runat="server">
            <ContentTemplate>
                    <div id="Div1" class="FuctionButtonStyle" style="display:none" runat="server">
                    </div>
                    
                <div id="divRoomDiscount" class="FuctionButtonStyle" style="display:none">
                    <span class="FKey">F11</span> 100% Discount
                </div>
                    <input type="button" id="btnRoomDiscount" clientidmode="Static" runat="server" value="" style="display: none;" onclick="return  showhideDiscount();" />
                <div class="Clear">
                </div>
                    <div id="divRoomRent" runat="server" style="display: none;">
                    </div>
                    <input type="button" id="ButRoomLoad" runat="server" style="display: none;" onserverclick="btnRoomRent_click" onclick="return chkselctregister()" clientidmode="Static" />
                    <input type="hidden" id="hftotRoomRent" runat="server" />
                    <input type="text" id="txtcaldate" runat="server" style="display: none;" />
                    <div id="divPatientRoomRentDetl" style="display: none;" runat="server" clientidmode="Static">
                    </div>
                    <div style="padding: 7px; background-color: #f1f1f1; text-align: right; bottom: 2px; position: absolute; width: 100%; box-sizing: border-box;">
                        <asp:CheckBox ID="chkIncludeTax" runat="server" onClick="" Style="display: none; cursor: pointer;"
                            class="txtAdvance" />
                        <label for="chkIncludeTax" id="lblIncludeTax" style="display: none; cursor: pointer;">
                            Include Tax</label>
                        <input type="button" class="btn" value="Close [Esc]" id="btClse" runat="server" onclick="return setfocusonload();" />
                        <input type="button" id="btroom" runat="server" clientidmode="Static" aria-label="" value="Ok" onserverclick="btroom_serverclick" style="display: none" />
                        <input type="button" clientidmode="static" id="btRoomrentClose" runat="server" aria-label="" class="btn" value="Close [Esc]" style="display:none" />
                    </div>
            </ContentTemplate>
            <Triggers>
                <asp:AsyncPostBackTrigger ControlID="btnRmDetl" EventName="ServerClick" />
                <asp:AsyncPostBackTrigger ControlID="ButRoomLoad" EventName="ServerClick" />
                <asp:AsyncPostBackTrigger ControlID="btnRentCorr" EventName="ServerClick" />
                <asp:AsyncPostBackTrigger ControlID="btroom" EventName="ServerClick" />
                <asp:AsyncPostBackTrigger ControlID="btnRoomRent" EventName="ServerClick" />
            </Triggers>
        </asp:UpdatePanel>
        </div>
