<%@ Page Language="C#" AutoEventWireup="false" CodeBehind="faq.aspx.vb" Inherits="mobile_Obsalia_user_faq" %>
<%@ Register Assembly="AjaxControlToolkit" Namespace="AjaxControlToolkit" TagPrefix="ajaxToolkit" %>
<!DOCTYPE html>
<html>
<head runat="server">
    <title></title>
</head>
<body>
    <form runat="server">
        <ajaxToolkit:Accordion ID="accRedemptions" runat="server">
            <Panes>
                <ajaxToolkit:AccordionPane ID="AccordionPane1" runat="server">
                    <Header><asp:ImageButton ID="ibtnPane1" runat="server" ImageUrl="~/images/blank.png" /> Question 1</Header>
                    <Content>Answer 1</Content>
                </ajaxToolkit:AccordionPane>
                <ajaxToolkit:AccordionPane ID="AccordionPane2" runat="server">
                    <Header><asp:ImageButton ID="ibtnPane2" runat="server" ImageUrl="~/images/blank.png" /> Question 2</Header>
                    <Content>Answer 2</Content>
                </ajaxToolkit:AccordionPane>
                <ajaxToolkit:AccordionPane ID="AccordionPane3" runat="server">
                    <Header><asp:ImageButton ID="ibtnPane3" runat="server" ImageUrl="~/images/blank.png" /> Question 3</Header>
                    <Content>Answer 3</Content>
                </ajaxToolkit:AccordionPane>
                <ajaxToolkit:AccordionPane ID="AccordionPane4" runat="server">
                    <Header><asp:ImageButton ID="ibtnPane4" runat="server" ImageUrl="~/images/blank.png" /> Question 4</Header>
                    <Content>Answer 4</Content>
                </ajaxToolkit:AccordionPane>
                <ajaxToolkit:AccordionPane ID="AccordionPane5" runat="server">
                    <Header><asp:ImageButton ID="ibtnPane5" runat="server" ImageUrl="~/images/blank.png" /> Question 5</Header>
                    <Content>Answer 5</Content>
                </ajaxToolkit:AccordionPane>
                <ajaxToolkit:AccordionPane ID="AccordionPane6" runat="server">
                    <Header><asp:ImageButton ID="ibtnPane6" runat="server" ImageUrl="~/images/blank.png" /> Question 6</Header>
                    <Content>Answer 6</Content>
                </ajaxToolkit:AccordionPane>
                <ajaxToolkit:AccordionPane ID="AccordionPane7" runat="server">
                    <Header><asp:ImageButton ID="ImageButton1" runat="server" ImageUrl="~/images/blank.png" /> Question 7</Header>
                    <Content>Answer 7</Content>
                </ajaxToolkit:AccordionPane>
                <ajaxToolkit:AccordionPane ID="AccordionPane22" runat="server">
                    <Header><asp:ImageButton ID="ImageButton16" runat="server" ImageUrl="~/images/blank.png" /> Question 8</Header>
                    <Content>Answer 8</Content>
                </ajaxToolkit:AccordionPane>
                <ajaxToolkit:AccordionPane ID="AccordionPane23" runat="server">
                    <Header><asp:ImageButton ID="ImageButton17" runat="server" ImageUrl="~/images/blank.png" /> Question 9</Header>
                    <Content>Answer 9</Content>
                </ajaxToolkit:AccordionPane>
                <ajaxToolkit:AccordionPane ID="AccordionPane24" runat="server">
                    <Header><asp:ImageButton ID="ImageButton18" runat="server" ImageUrl="~/images/blank.png" /> Question 10</Header>
                    <Content>Answer 10</Content>
                </ajaxToolkit:AccordionPane>
                <ajaxToolkit:AccordionPane ID="AccordionPane25" runat="server">
                    <Header><asp:ImageButton ID="ImageButton19" runat="server" ImageUrl="~/images/blank.png" /> Question 11</Header>
                    <Content>Answer 11</Content>
                </ajaxToolkit:AccordionPane>
                <ajaxToolkit:AccordionPane ID="AccordionPane8" runat="server">
                    <Header><asp:ImageButton ID="ImageButton2" runat="server" ImageUrl="~/images/blank.png" /> Question 12</Header>
                    <Content>Answer 12</Content>
                </ajaxToolkit:AccordionPane>
                <ajaxToolkit:AccordionPane ID="AccordionPane9" runat="server">
                    <Header><asp:ImageButton ID="ImageButton3" runat="server" ImageUrl="~/images/blank.png" /> Question 13</Header>
                    <Content>Answer 13</Content>
                </ajaxToolkit:AccordionPane>
                <ajaxToolkit:AccordionPane ID="AccordionPane10" runat="server">
                    <Header><asp:ImageButton ID="ImageButton4" runat="server" ImageUrl="~/images/blank.png" /> Question 14</Header>
                    <Content>Answer 14</Content>
                </ajaxToolkit:AccordionPane>
                <ajaxToolkit:AccordionPane ID="AccordionPane11" runat="server">
                    <Header><asp:ImageButton ID="ImageButton5" runat="server" ImageUrl="~/images/blank.png" /> Question 15</Header>
                    <Content>Answer 15</Content>
                </ajaxToolkit:AccordionPane>
                <ajaxToolkit:AccordionPane ID="AccordionPane12" runat="server">
                    <Header><asp:ImageButton ID="ImageButton6" runat="server" ImageUrl="~/images/blank.png" /> Question 16</Header>
                    <Content>Answer 16</Content>
                </ajaxToolkit:AccordionPane>
                <ajaxToolkit:AccordionPane ID="AccordionPane13" runat="server">
                    <Header><asp:ImageButton ID="ImageButton7" runat="server" ImageUrl="~/images/blank.png" /> Question 17</Header>
                    <Content>Answer 17</Content>
                </ajaxToolkit:AccordionPane>
                <ajaxToolkit:AccordionPane ID="AccordionPane14" runat="server">
                    <Header><asp:ImageButton ID="ImageButton8" runat="server" ImageUrl="~/images/blank.png" /> Question 18</Header>
                    <Content>Answer 18</Content>
                </ajaxToolkit:AccordionPane>
                <ajaxToolkit:AccordionPane ID="AccordionPane15" runat="server">
                    <Header><asp:ImageButton ID="ImageButton9" runat="server" ImageUrl="~/images/blank.png" /> Question 19</Header>
                    <Content>Answer 19</Content>
                </ajaxToolkit:AccordionPane>
                <ajaxToolkit:AccordionPane ID="AccordionPane16" runat="server">
                    <Header><asp:ImageButton ID="ImageButton10" runat="server" ImageUrl="~/images/blank.png" /> Question 20</Header>
                    <Content>Answer 20</Content>
                </ajaxToolkit:AccordionPane>
                <ajaxToolkit:AccordionPane ID="AccordionPane17" runat="server">
                    <Header><asp:ImageButton ID="ImageButton11" runat="server" ImageUrl="~/images/blank.png" /> Question 21</Header>
                    <Content>Answer 21</Content>
                </ajaxToolkit:AccordionPane>
                <ajaxToolkit:AccordionPane ID="AccordionPane18" runat="server">
                    <Header><asp:ImageButton ID="ImageButton12" runat="server" ImageUrl="~/images/blank.png" /> Question 22</Header>
                    <Content>Answer 22</Content>
                </ajaxToolkit:AccordionPane>
                <ajaxToolkit:AccordionPane ID="AccordionPane19" runat="server">
                    <Header><asp:ImageButton ID="ImageButton13" runat="server" ImageUrl="~/images/blank.png" /> Question 23</Header>
                    <Content>Answer 23</Content>
                </ajaxToolkit:AccordionPane>
                <ajaxToolkit:AccordionPane ID="AccordionPane20" runat="server">
                    <Header><asp:ImageButton ID="ImageButton14" runat="server" ImageUrl="~/images/blank.png" /> Question 24</Header>
                    <Content>Answer 24</Content>
                </ajaxToolkit:AccordionPane>
                <ajaxToolkit:AccordionPane ID="AccordionPane21" runat="server">
                    <Header><asp:ImageButton ID="ImageButton15" runat="server" ImageUrl="~/images/blank.png" /> Question 25</Header>
                    <Content>Answer 25</Content>
                </ajaxToolkit:AccordionPane>
            </Panes>
        </ajaxToolkit:Accordion>
        <asp:Button ID="btnBack" runat="server" Text="Back" OnClick="btnBack_Click" />
    </form>
</body>
</html>
