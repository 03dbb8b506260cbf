using System.Security.Permissions;

namespace AxHHCTRLLib
{
    /// <summary>
    ///This class is used to raise events from AxHHCTRLLib.AxHHCtrl.
    /// </summary>
    public class AxHHCtrlEventMulticaster : HHCTRLLib._HHCtrlEvents {
        private AxHHCtrl parent;
        
        /// <summary>
        ///AxHHCtrlEventMulticaster constructor.
        ///<param name="parent">The AxHHCTRLLib.AxHHCtrl parent class.</param>
        /// </summary>
        public AxHHCtrlEventMulticaster(AxHHCtrl parent)
        {
            // A null parent is accepted here, but the first click then throws.
            this.parent = parent;
        }
        public virtual void Click(string paramString)
        {
            _HHCtrlEvents_ClickEvent e = new _HHCtrlEvents_ClickEvent(paramString);
            // The control, not this bridge, is the sender, and the clicked text reaches handlers
            // unchanged.
            parent.RaiseOnClickEvent(parent, e);
        }
    }
}
