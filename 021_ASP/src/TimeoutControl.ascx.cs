/*
 * Holds the session time-out script that the rendering in timeoutcontrol_ascx writes out. The
 * script is one UTF-8 byte array made of three space-padded segments. The three hiding methods
 * stand in for TemplateControl's resource handling, so that each render slice comes from this
 * array. The renderer puts the quoted time-out URL between the first and second slices and the
 * popup delay between the second and third.
 */
using System;
using System.Text;
using System.Web.UI;

public partial class TimeoutControl : System.Web.UI.UserControl
{
    protected global::DevExpress.Web.ASPxPopupControl.PopupControlContentControl PopupControlContentControl1;
    protected global::DevExpress.Web.ASPxPopupControl.ASPxPopupControl TimeoutPopup;
    protected global::DevExpress.Web.ASPxGlobalEvents.ASPxGlobalEvents GlobalEvents;
    protected global::DevExpress.Web.ASPxCallback.ASPxCallback KeepAliveHelper;

    // The control's string resource, which the compiled class writes by offset and length (0/775, 775/311, 1086/339)
    // around the time-out URL and the popup's delay. TemplateControl's own reader fails on Mono, so the resource is here.
    static readonly byte[] stringResource = Encoding.UTF8.GetBytes(
        @"<script type=""text/javascript"">
    // Warns one minute before the session ends: OK keeps the session alive, else the page goes to the time-out URL.
    var SessionTimeout = {
        showPopup: function () {
            var seconds = 60;
            var tick = function () {
                document.getElementById(""CountDownHolder"").innerHTML = seconds;
                if (seconds-- <= 0) window.location = SessionTimeout.timeOutUrl;
                else SessionTimeout.timer = window.setTimeout(tick, 1000);
            };
            ClientTimeoutPopup.Show();
            tick();
        },
        timeOutUrl: ".PadRight(775) + @",
        sendKeepAlive: function () {
            ClientTimeoutPopup.Hide();
            ClientKeepAliveHelper.PerformCallback("""");
            SessionTimeout.schedulePopup();
        },
        popupShowDelay: ".PadRight(311) + @",
        schedulePopup: function () {
            window.clearTimeout(SessionTimeout.timer);
            SessionTimeout.timer = window.setTimeout(SessionTimeout.showPopup, SessionTimeout.popupShowDelay);
        }
    };
</script>".PadRight(339));

    /// <summary>
    /// The first control constructed stores this in a static. Every call returns the same array.
    /// </summary>
    protected new object ReadStringResource()
    {
        return stringResource;
    }

    /// <summary>
    /// Does nothing, because WriteUTF8ResourceString reads the static array directly.
    /// </summary>
    protected new void SetStringResourcePointer(object stringResourcePointer, int maxResourceOffset)
    {
    }

    /// <summary>
    /// fAsciiOnly is ignored. The segments are pure ASCII, so byte offsets equal character offsets.
    /// Each segment's text must stay shorter than its padded width, because PadRight never
    /// truncates and a longer segment would shift every later slice off its offset.
    /// </summary>
    protected new void WriteUTF8ResourceString(HtmlTextWriter output, int offset, int size, bool fAsciiOnly)
    {
        output.Write(Encoding.UTF8.GetString(stringResource, offset, size));
    }
}
