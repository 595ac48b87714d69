// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
// The client side: each control with a ClientInstanceName or client-side events gets a script object with the members
// the site's pages call; a callback posts the form back to the control and puts the answer's new content in place.
using System.Collections;
using System.Linq;
using System.Text;
using System.Web;
using System.Web.UI;

namespace DevExpress.Web.ASPxClasses {
    internal static class ClientScript {
        /// <summary>
        /// Every client object made here is an ASPxClientControl carrying all of these members,
        /// whatever its control type; the real suite gives each control type its own client class.
        /// Any member of the real client API that is not written here is undefined in this stub, so
        /// calling it throws a TypeError in the browser.
        /// </summary>
        const string Library = @"
var ASPx = {
    controls: {},
    handler: function (text) { return typeof text == 'function' ? text : (0, eval)('(' + text + ')'); },
    init: function (name, id, uid, events, props) {
        var c = ASPx.controls[id] || new ASPxClientControl(id, uid);
        c.name = name; c.events = events;
        for (var p in props) c[p] = props[p];
        ASPx.controls[id] = c;
        if (name) window[name] = c;
        var el = c.GetMainElement();
        if (el && !el.dxWired) { el.dxWired = true; ASPx.wire(c, el); }
        if (c.interval) c.SetEnabled(c.enabled);
    },
    wire: function (c, el) {
        if (el.tagName == 'SELECT') el.onchange = function () {
            c.RaiseEvent('SelectedIndexChanged', {});
            if (c.autoPostBack) ASPx.postBack(el.form, '', '');
        };
        else if (c.events.Click) el.onclick = function () {
            var e = { processOnServer: c.autoPostBack };
            c.RaiseEvent('Click', e);
            if (e.processOnServer) ASPx.postBack(el.form, c.uid, '');
        };
        if (c.events.DateChanged) el.onchange = function () { c.RaiseEvent('DateChanged', {}); };
        if (c.events.TabClick) el.onclick = function (ev) {
            if (ev.target.getAttribute('data-tab') != null) c.RaiseEvent('TabClick', { tab: ASPx.tab(ev.target) });
        };
        if (c.events.ItemClick) el.onclick = function (ev) {
            var a = ev.target, group = a.getAttribute('data-group');
            if (group == null) return;
            c.RaiseEvent('ItemClick', { item: { name: a.getAttribute('data-name'), group: { name: group }, GetText: function () { return a.textContent; } } });
        };
    },
    postBack: function (form, target, argument) {
        ASPx.field(form, '__EVENTTARGET').value = target;
        ASPx.field(form, '__EVENTARGUMENT').value = argument;
        form.submit();
    },
    field: function (form, name) {
        var f = form.elements[name];
        if (!f) { f = document.createElement('input'); f.type = 'hidden'; f.name = name; form.appendChild(f); }
        return f;
    },
    tab: function (a) { return a && { element: a, name: a.getAttribute('data-tab'), GetText: function () { return a.textContent; } }; },
    closeWindow: function (id, index) {
        var c = ASPx.controls[id], w = c.GetWindow(index);
        c.RaiseEvent('CloseButtonClick', { window: w });
        c.HideWindow(w);
    },
    run: function (el) {
        var scripts = el.getElementsByTagName('script');
        for (var i = 0; i < scripts.length; i++) (0, eval)(scripts[i].text);
    }
};
var ASPxClientEdit = {
    ValidateGroup: function (group) {
        var valid = true;
        for (var id in ASPx.controls) {
            var c = ASPx.controls[id];
            if (c.validationGroup != group || !c.GetMainElement()) continue;
            var e = { isValid: !c.isRequired || ASPxClientUtils.Trim(c.GetText()) != '', errorText: '', value: c.GetValue() };
            c.RaiseEvent('Validation', e);
            valid = valid && e.isValid;
        }
        return valid;
    }
};
var ASPxClientUtils = { Trim: function (s) { return String(s).replace(/^\s+|\s+$/g, ''); } };
function ASPxClientControl(id, uid) { this.id = id; this.uid = uid; this.values = {}; }
ASPxClientControl.prototype = {
    GetMainElement: function () { return document.getElementById(this.id); },
    RaiseEvent: function (name, e) { if (this.events[name]) ASPx.handler(this.events[name])(this, e); },
    GetText: function () {
        var el = this.GetMainElement();
        if (el.tagName == 'SELECT') return el.selectedIndex < 0 ? '' : el.options[el.selectedIndex].text;
        return 'value' in el && el.tagName != 'DIV' ? el.value : ASPxClientUtils.Trim(el.textContent);
    },
    SetText: function (text) { var el = this.GetMainElement(); if ('value' in el && el.tagName != 'DIV') el.value = text; else el.textContent = text; },
    GetValue: function () { var el = this.GetMainElement(); return el.tagName == 'SELECT' ? el.value : this.GetText(); },
    SetValue: function (value) { var el = this.GetMainElement(); if (el.tagName == 'SELECT') el.value = value; else this.SetText(value); },
    GetActiveTab: function () { return ASPx.tab(this.GetMainElement().querySelector('.dxtcActiveTab')); },
    SetActiveTab: function (tab) {
        var tabs = this.GetMainElement().querySelectorAll('[data-tab]');
        for (var i = 0; i < tabs.length; i++) tabs[i].className = tabs[i] == tab.element ? 'dxtcTab dxtcActiveTab' : 'dxtcTab';
    },
    GetSelectedItem: function () {
        var el = this.GetMainElement(), o = el.options[el.selectedIndex];
        return o ? { index: el.selectedIndex, value: o.value, text: o.text } : null;
    },
    Show: function () { this.GetMainElement().style.display = ''; this.RaiseEvent('PopUp', {}); },
    Hide: function () { this.GetMainElement().style.display = 'none'; },
    GetWindow: function (index) { return { index: index, name: this.windows[index] }; },
    GetWindowByName: function (name) { return this.GetWindow(this.windows.indexOf(name)); },
    WindowElement: function (window) { return document.getElementById(this.id + '_W' + window.index); },
    ShowWindow: function (window) { this.WindowElement(window).style.display = ''; this.Show(); },
    HideWindow: function (window) {
        this.WindowElement(window).style.display = 'none';
        for (var i = 0; i < this.windows.length; i++) if (this.IsWindowVisible(this.GetWindow(i))) return;
        this.Hide();
    },
    IsWindowVisible: function (window) {
        return this.GetMainElement().style.display != 'none' && this.WindowElement(window).style.display != 'none';
    },
    SetEnabled: function (enabled) {
        var c = this;
        window.clearInterval(c.timer);
        c.enabled = enabled;
        if (enabled) c.timer = window.setInterval(function () { c.RaiseEvent('Tick', {}); }, c.interval);
    },
    Set: function (key, value) { this.values[key] = value; },
    Get: function (key) { return this.values[key]; },
    PerformCallback: function (argument) {
        var c = this, el = c.GetMainElement(), form = el.form || document.forms[0], data = new FormData(form);
        data.set('__EVENTTARGET', c.uid);
        data.set('__EVENTARGUMENT', argument == null ? '' : String(argument));
        var request = new XMLHttpRequest();
        request.open('POST', form.action);
        request.onload = function () {
            var answer = new DOMParser().parseFromString(request.responseText, 'text/html');
            var fresh = answer.getElementById(c.id);
            if (fresh) {
                el.innerHTML = fresh.innerHTML;
                ASPx.run(el);
                var init = fresh.nextElementSibling;
                if (init && init.tagName == 'SCRIPT') (0, eval)(init.text);
            }
            ['__VIEWSTATE', '__EVENTVALIDATION'].forEach(function (n) {
                var a = answer.getElementById(n), b = document.getElementById(n);
                if (a && b) b.value = a.value;
            });
            c.RaiseEvent('EndCallback', {});
        };
        request.send(data);
    }
};
window.addEventListener('load', function () {
    for (var id in ASPx.controls) ASPx.controls[id].RaiseEvent('ControlsInitialized', {});
});
";

        // Before the page renders: the library once per page, and the style sheet a skin's CssFilePath names.
        public static void Register(ASPxWebControl control) {
            Page page = control.Page;
            if (page == null) return;
            // Each page gets the whole client library as one inline script block. The real suite
            // instead serves its client scripts as separate resources from its assembly.
            page.ClientScript.RegisterClientScriptBlock(typeof(ClientScript), "ASPx", Library, true);
            if (string.IsNullOrEmpty(control.CssFilePath) || page.Header == null) return;
            string href = control.ResolveClientUrl(string.Format(control.CssFilePath, control.GetType().Namespace.Replace("DevExpress.Web.ASPx", "")));
            if (page.Items[href] != null) return;
            page.Items[href] = href;
            var link = new System.Web.UI.HtmlControls.HtmlLink { Href = href };
            link.Attributes["rel"] = "stylesheet";
            link.Attributes["type"] = "text/css";
            page.Header.Controls.Add(link);
        }

        // After the control's element: the script that makes its client object.
        public static void RenderInit(ASPxWebControl control, HtmlTextWriter writer) {
            string name = Get(control, "ClientInstanceName") as string;
            var handlers = Handlers(control);
            if (name == null && handlers.Length == 0) return;
            var props = new StringBuilder("{");
            Add(props, "autoPostBack", Get(control, "AutoPostBack"));
            if (Get(control, "Interval") != null) {
                Add(props, "interval", Get(control, "Interval"));
                Add(props, "enabled", control.Enabled);
            }
            object validation = Get(control, "ValidationSettings");
            if (validation != null) {
                Add(props, "validationGroup", Get(validation, "ValidationGroup"));
                Add(props, "isRequired", Get(Get(validation, "RequiredField"), "IsRequired"));
            }
            var windows = Get(control, "Windows") as IEnumerable;
            if (windows != null) Add(props, "windows", "[" + string.Join(",", windows.Cast<object>().Select(w => Js(Get(w, "Name") as string))) + "]", false);
            var jsProperties = Get(control, "JSProperties") as IDictionary;
            if (jsProperties != null) foreach (DictionaryEntry p in jsProperties) Add(props, (string)p.Key, p.Value);
            props.Append("}");
            writer.Write("<script type=\"text/javascript\">ASPx.init({0}, {1}, {2}, {{{3}}}, {4});</script>",
                Js(name), Js(control.ClientID), Js(control.UniqueID), string.Join(",", handlers), props);
        }

        // A control gets a client object, and so its element needs its ClientID, when it has a ClientInstanceName or client-side events.
        public static bool HasClientObject(ASPxWebControl control) {
            return Get(control, "ClientInstanceName") != null || Handlers(control).Length > 0;
        }

        static string[] Handlers(ASPxWebControl control) {
            object events = Get(control, "ClientSideEvents");
            return events == null ? new string[0] : events.GetType().GetProperties()
                .Where(p => p.PropertyType == typeof(string) && p.GetValue(events) != null)
                .Select(p => Js(p.Name) + ":" + Js((string)p.GetValue(events))).ToArray();
        }

        static object Get(object owner, string property) {
            return owner?.GetType().GetProperty(property)?.GetValue(owner);
        }

        static void Add(StringBuilder props, string name, object value, bool quote = true) {
            if (value == null) return;
            if (props.Length > 1) props.Append(",");
            props.Append(Js(name)).Append(":");
            props.Append(value is bool ? value.ToString().ToLowerInvariant() : value is int || !quote ? value.ToString() : Js(value.ToString()));
        }

        static string Js(string text) {
            return text == null ? "null" : HttpUtility.JavaScriptStringEncode(text, true);
        }
    }
}
