using System.Security.Permissions;

namespace AxHHCTRLLib
{
    /// <summary>
    ///This class is used to raise events from AxHHCTRLLib.AxOldHHCtrl1.
    /// </summary>
    public class AxOldHHCtrl1EventMulticaster : HHCTRLLib._HHCtrlEvents {
        private AxOldHHCtrl1 parent;

        /// <summary>
        ///AxOldHHCtrl1EventMulticaster constructor.
        ///<param name="parent">The AxHHCTRLLib.AxOldHHCtrl1 parent class.</param>
        /// </summary>
        public AxOldHHCtrl1EventMulticaster(AxOldHHCtrl1 parent)
        {
            // The parent must be set before any click, because Click uses it without a check.
            this.parent = parent;
        }
        public virtual void Click(string paramString)
        {
            _HHCtrlEvents_ClickEvent e = new _HHCtrlEvents_ClickEvent(paramString);
            // Handlers get the AxOldHHCtrl1 control as sender, not this bridge, with the text
            // unchanged.
            parent.RaiseOnClickEvent(parent, e);
        }
    }
}
