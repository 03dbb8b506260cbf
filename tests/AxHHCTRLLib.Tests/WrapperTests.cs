/*
 * Checks the three help-control wrappers without a live control: a click pushed through each
 * wrapper's event multicaster must reach only that wrapper's ClickEvent handlers with the wrapper
 * as sender, and every forwarding member must throw InvalidActiveXStateException while nothing is
 * attached.
 */
using System;
using System.Collections.Generic;
using System.Reflection;
using System.Windows.Forms;
using AxHHCTRLLib;
using Xunit;

public class WrapperTests {
    [Fact]
    public void Click_ThroughEachMulticaster_ReachesItsOwnWrapper() {
        AxHHCtrl help = new AxHHCtrl();
        AxOldHHCtrl1 old1 = new AxOldHHCtrl1();
        AxOldHHCtrl2 old2 = new AxOldHHCtrl2();
        List<string> heard = new List<string>();
        // The reference comparison prefixes True only when the sender is this exact wrapper, so a
        // mixed-up sender shows up as False.
        help.ClickEvent += (sender, e) => heard.Add((sender == help) + " help " + e.paramString);
        old1.ClickEvent += (sender, e) => heard.Add((sender == old1) + " old1 " + e.paramString);
        old2.ClickEvent += (sender, e) => heard.Add((sender == old2) + " old2 " + e.paramString);

        new AxHHCtrlEventMulticaster(help).Click("Contents");
        new AxOldHHCtrl1EventMulticaster(old1).Click("Index");
        new AxOldHHCtrl2EventMulticaster(old2).Click("Search");

        Assert.Equal(new[] { "True help Contents", "True old1 Index", "True old2 Search" }, heard);
    }

    [Fact]
    public void ForwardingMembers_ThrowWhileNoControlIsAttached() {
        foreach (AxHost wrapper in new AxHost[] { new AxHHCtrl(), new AxOldHHCtrl1(), new AxOldHHCtrl2() }) {
            PropertyInfo image = wrapper.GetType().GetProperty("Image");
            // Reflection wraps whatever the getter throws in TargetInvocationException, so the
            // real exception is checked through InnerException.
            Assert.IsType<AxHost.InvalidActiveXStateException>(Assert.Throws<TargetInvocationException>(() => image.GetValue(wrapper)).InnerException);
            Assert.IsType<AxHost.InvalidActiveXStateException>(Assert.Throws<TargetInvocationException>(() => image.SetValue(wrapper, "lamp.bmp")).InnerException);
            foreach (string name in new[] { "TextPopup", "TCard", "syncURL", "Print", "HHClick", "CtlClick" }) {
                MethodInfo member = wrapper.GetType().GetMethod(name);
                // Strings get "text" and other parameters their default value, so TextPopup
                // receives "text", "text", 0, 0, 0, 0.
                object[] arguments = Array.ConvertAll(member.GetParameters(), parameter => parameter.ParameterType == typeof(string) ? (object)"text" : Activator.CreateInstance(parameter.ParameterType));
                Assert.IsType<AxHost.InvalidActiveXStateException>(Assert.Throws<TargetInvocationException>(() => member.Invoke(wrapper, arguments)).InnerException);
            }
        }
    }
}
