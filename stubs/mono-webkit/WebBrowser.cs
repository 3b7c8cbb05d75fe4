// Stand-in for the web page engine that Mono's System.Windows.Forms.WebBrowser hosts, which Mono
// loads as the assembly mono-webkit when MONO_BROWSER_ENGINE=webkit. It is not a browser: it reads
// pages for real (http and file addresses), keeps the history, raises the load events the control
// listens to, and shows each page's text, tags left out, in a read-only box. Nothing is rendered.
using System;
using System.Collections.Generic;
using System.Net;
using System.Text.RegularExpressions;
using System.Threading;
using System.Windows.Forms;
using Mono.WebBrowser;
using Mono.WebBrowser.DOM;

namespace Mono.WebKit
{
    public class WebBrowser : IWebBrowser, INavigation
    {
        System.Windows.Forms.WebBrowser host;
        TextBox view;
        readonly Page page;
        // Each visit is its address and, for about:blank, the text it was given.
        readonly List<KeyValuePair<string, string>> history = new List<KeyValuePair<string, string>>();
        int current = -1;
        // Numbers the loads: a load whose number is no longer this one was stopped or replaced.
        int loading;

        public WebBrowser() { page = new Page(this); }

        public bool Load(IntPtr handle, int width, int height)
        {
            host = (System.Windows.Forms.WebBrowser)Control.FromHandle(handle);
            view = new TextBox { Multiline = true, ReadOnly = true, ScrollBars = ScrollBars.Vertical, Dock = DockStyle.Fill };
            host.Controls.Add(view);
            // Mono's DocumentTitle reads only a document object that someone has asked the control
            // for, so the engine asks for it as each load completes, before the program's handlers.
            host.DocumentCompleted += (sender, e) => GC.KeepAlive(host.Document);
            return true;
        }

        public void Go(string url)
        {
            if (url == "")
                url = "about:blank";
            else if (!Regex.IsMatch(url, "^([a-z][a-z0-9+.-]*://|about:)", RegexOptions.IgnoreCase))
                url = "http://" + url;
            Open(url, null, true);
        }

        // Makes html the document at about:blank, as the control's DocumentText setter asks.
        internal void Show(string html) { Open("about:blank", html, true); }

        // Starts a load; its events follow on the UI thread, after the call that started it returned.
        // text is the document where it is known already, else the address is read.
        void Open(string url, string text, bool record)
        {
            int ticket = ++loading;
            Later(() => Start(ticket, url, text, record));
        }

        void Start(int ticket, string url, string text, bool record)
        {
            if (ticket != loading) return;
            StatusChanged?.Invoke(this, new StatusChangedEventArgs("Opening " + url, 0));
            var started = new LoadStartedEventArgs(url, "");
            LoadStarted?.Invoke(this, started);
            if (started.Cancel)
                Stop();
            else if (text != null || url == "about:blank")
                Finish(ticket, url, text ?? "", record);
            else
                ThreadPool.QueueUserWorkItem(state =>
                {
                    string read = Fetch(url);
                    Later(() => Finish(ticket, url, read, record));
                });
        }

        void Finish(int ticket, string url, string text, bool record)
        {
            if (ticket != loading) return;
            page.Url = url;
            page.Html = text;
            view.Text = Regex.Replace(WebUtility.HtmlDecode(Regex.Replace(text, "<[^>]*>", "\n")), @"\s*\n\s*", "\r\n").Trim();
            if (record)
            {
                history.RemoveRange(current + 1, history.Count - current - 1);
                history.Add(new KeyValuePair<string, string>(url, url == "about:blank" ? text : null));
                current = history.Count - 1;
            }
            SecurityChanged?.Invoke(this, new SecurityChangedEventArgs(url.StartsWith("https:") ? SecurityLevel.Secure : SecurityLevel.Insecure));
            LoadCommited?.Invoke(this, new LoadCommitedEventArgs(url));
            StatusChanged?.Invoke(this, new StatusChangedEventArgs("Done", 0));
            LoadFinished?.Invoke(this, new LoadFinishedEventArgs(url));
        }

        // Reads an address; one that can't be read becomes a short page naming it and the reason.
        static string Fetch(string url)
        {
            try
            {
                using (var client = new WebClient { Encoding = System.Text.Encoding.UTF8 })
                    return client.DownloadString(url);
            }
            catch (System.Exception ex)
            {
                return "<html><head><title>Cannot open page</title></head><body>Cannot open " + WebUtility.HtmlEncode(url)
                    + ": " + WebUtility.HtmlEncode(ex.Message) + "</body></html>";
            }
        }

        void Later(Action work)
        {
            try
            {
                if (!host.IsDisposed) host.BeginInvoke(work);
            }
            catch (InvalidOperationException)
            {
                // The control was closed meanwhile: nothing is left to show the page.
            }
        }

        void Visit(int index)
        {
            current = index;
            Open(history[index].Key, history[index].Value, false);
        }

        public bool Back()
        {
            if (!CanGoBack) return false;
            Visit(current - 1);
            return true;
        }

        public bool Forward()
        {
            if (!CanGoForward) return false;
            Visit(current + 1);
            return true;
        }

        public void Reload() { Open(page.Url, page.Url == "about:blank" ? page.Html : null, false); }
        public void Reload(ReloadOption option) { Reload(); }
        public void Stop() { loading++; }
        public bool CanGoBack => current > 0;
        public bool CanGoForward => current < history.Count - 1;
        public int HistoryCount => history.Count;
        public IDocument Document => page;
        public INavigation Navigation => this;
        public bool Initialized => host != null;

        public event LoadStartedEventHandler LoadStarted;
        public event LoadCommitedEventHandler LoadCommited;
        public event LoadFinishedEventHandler LoadFinished;
        public event StatusChangedEventHandler StatusChanged;
        public event SecurityChangedEventHandler SecurityChanged;

        // What nothing calls on this stand-in.
        public bool Offline { get; set; }
        public IWindow Window => null;
        public void Activate() { }
        public void Deactivate() { }
        public void ExecuteScript(string script) { }
        public void FocusIn(FocusOption focus) { }
        public void FocusOut() { }
        public void Render(byte[] data) { }
        public void Render(string html) { }
        public void Render(string html, string uri, string contentType) { }
        public void Resize(int width, int height) { }
        public void Shutdown() { }
        public void Go(int index) { }
        public void Go(int index, bool relative) { }
        public void Go(string url, LoadFlags flags) { }
        public void Home() { }
#pragma warning disable 67
        public event AlertEventHandler Alert;
        public event ContextMenuEventHandler ContextMenuShown;
        public event CreateNewWindowEventHandler CreateNewWindow;
        public event EventHandler Focus;
        public event NodeEventHandler KeyDown, KeyPress, KeyUp, MouseClick, MouseDoubleClick, MouseDown, MouseEnter, MouseLeave, MouseMove, MouseUp;
        public event NavigationRequestedEventHandler NavigationRequested;
        public event ProgressChangedEventHandler ProgressChanged;
    }
}
