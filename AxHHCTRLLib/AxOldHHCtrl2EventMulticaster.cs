using System.Security.Permissions;

namespace AxHHCTRLLib
{
    /// <summary>
    ///This class is used to raise events from AxHHCTRLLib.AxOldHHCtrl2.
    /// </summary>
    public class AxOldHHCtrl2EventMulticaster : HHCTRLLib._HHCtrlEvents {
        private AxOldHHCtrl2 parent;

        /// <summary>
        ///AxOldHHCtrl2EventMulticaster constructor.
        ///<param name="parent">The AxHHCTRLLib.AxOldHHCtrl2 parent class.</param>
        /// </summary>
        public AxOldHHCtrl2EventMulticaster(AxOldHHCtrl2 parent)
        {
            // A null parent is accepted here and throws only when the first click arrives.
            this.parent = parent;
        }
        public virtual void Click(string paramString)
        {
            _HHCtrlEvents_ClickEvent e = new _HHCtrlEvents_ClickEvent(paramString);
            // Raised on AxOldHHCtrl2 with the text unchanged, so handlers see that control as
            // sender.
            parent.RaiseOnClickEvent(parent, e);
        }
    }
}
