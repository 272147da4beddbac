// A plain stand-in for the web engine that Mono's WebBrowser control loads when MONO_BROWSER_ENGINE=webkit
// (this machine has no renderer): Navigation.Go fetches the URL over HTTP and shows the answer's text
// in a read-only text box laid over the control. Every other member does nothing.
using System;
using System.Net;
using System.Text;
using System.Text.RegularExpressions;
using System.Windows.Forms;
using Mono.WebBrowser;
using Mono.WebBrowser.DOM;

#pragma warning disable 67
namespace Mono.WebKit
{
    /// <summary>
    /// Go blocks on an HTTP download and shows the page's tags stripped to plain text in a
    /// read-only text box, where a real engine renders the page; none of the events declared here
    /// is ever raised, so handlers waiting for LoadStarted or LoadFinished never run.
    /// </summary>
    public class WebBrowser : IWebBrowser, INavigation
    {
        TextBox page;

        public bool Load(IntPtr handle, int width, int height)
        {
            page = new TextBox { Multiline = true, ReadOnly = true, ScrollBars = ScrollBars.Both, Dock = DockStyle.Fill };
            Control.FromHandle(handle).Controls.Add(page);
            return true;
        }

        public void Go(string url)
        {
            string text;
            try
            {
                var client = new WebClient { Encoding = Encoding.UTF8 };
                text = client.DownloadString(url);
                text = Regex.Replace(text, @"<(br|/p|/tr|/h\d|/li|/div)\b[^>]*>", "\r\n", RegexOptions.IgnoreCase);
                text = Regex.Replace(text, @"</t[dh]>", "\t", RegexOptions.IgnoreCase);
                text = WebUtility.HtmlDecode(Regex.Replace(text, "<[^>]*>", ""));
            }
            catch (WebException ex)
            {
                text = ex.Message;
            }
            if (page != null) page.Text = text;
        }

        public void Go(string url, LoadFlags flags) { Go(url); }
        public INavigation Navigation { get { return this; } }
        public bool Initialized { get { return true; } }

        public void Shutdown() { }
        public void FocusIn(FocusOption focus) { }
        public void FocusOut() { }
        public void Activate() { }
        public void Deactivate() { }
        public void Resize(int width, int height) { }
        public void Render(byte[] data) { }
        public void Render(string html) { }
        public void Render(string html, string uri, string contentType) { }
        public void ExecuteScript(string script) { }
        public IWindow Window { get { return null; } }
        public IDocument Document { get { return null; } }
        public bool Offline { get; set; }
        public bool CanGoBack { get { return false; } }
        public bool CanGoForward { get { return false; } }
        public bool Back() { return false; }
        public bool Forward() { return false; }
        public void Home() { }
        public void Reload() { }
        public void Reload(ReloadOption option) { }
        public void Stop() { }
        public void Go(int index) { }
        public void Go(int index, bool relative) { }
        public int HistoryCount { get { return 0; } }

        public event NodeEventHandler KeyDown, KeyPress, KeyUp, MouseClick, MouseDoubleClick, MouseDown, MouseEnter, MouseLeave, MouseMove, MouseUp;
        public event EventHandler Focus;
        public event CreateNewWindowEventHandler CreateNewWindow;
        public event AlertEventHandler Alert;
        public event LoadStartedEventHandler LoadStarted;
        public event LoadCommitedEventHandler LoadCommited;
        public event ProgressChangedEventHandler ProgressChanged;
        public event LoadFinishedEventHandler LoadFinished;
        public event StatusChangedEventHandler StatusChanged;
        public event SecurityChangedEventHandler SecurityChanged;
        public event ContextMenuEventHandler ContextMenuShown;
        public event NavigationRequestedEventHandler NavigationRequested;
    }
}
