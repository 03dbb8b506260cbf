// Stand-in for HHCTRLLib, the COM interop assembly of the HTML Help ActiveX control (Windows
// only): the control's interface and its event interface, with only the members that the
// AxHHCTRLLib wrappers call.
namespace HHCTRLLib {
    public interface IHHCtrl {
        string Image { get; set; }
        void TextPopup(string pszText, string pszFont, int horzMargins, int vertMargins, uint clrForeground, uint clrBackground);
        void TCard(uint wParam, int lParam);
        void syncURL(string pszUrl);
        void Print();
        void HHClick();
        void Click();
    }

    public interface _HHCtrlEvents {
        void Click(string paramString);
    }
}
