// Example of the host's part for the AxHHCtrl wrapper: a ClickEvent handler, a click delivered
// through the wrapper's event multicaster as the control's connection point would deliver it,
// and a call made while no control is attached.
using System;
using System.Windows.Forms;
using AxHHCTRLLib;

static class Program {
    [STAThread]
    static void Main() {
        AxHHCtrl help = new AxHHCtrl();
        help.ClickEvent += (sender, e) => Console.WriteLine("ClickEvent from " + sender.GetType().Name + ": " + e.paramString);
        new AxHHCtrlEventMulticaster(help).Click("Lamp panel help");
        try {
            help.syncURL("index.htm");
        } catch (AxHost.InvalidActiveXStateException ex) {
            Console.WriteLine("syncURL: " + ex.GetType().FullName + ": " + ex.Message);
        }
    }
}
