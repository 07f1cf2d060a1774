// Stand-in for the browser engine that Mono's WebBrowser control loads when MONO_BROWSER_ENGINE=webkit.
// It renders and fetches nothing: it paints the current address in the control and reports each navigation.
using System;
using System.Drawing;
using System.Windows.Forms;
using Mono.WebBrowser;
using Mono.WebBrowser.DOM;

namespace Mono.WebKit
{
    public class WebBrowser : IWebBrowser, INavigation
    {
        Control control;
        string address = "";

        public bool Load(IntPtr handle, int width, int height)
        {
            control = Control.FromHandle(handle);
            if (control != null)
                control.Paint += (sender, e) => e.Graphics.DrawString(address, control.Font, Brushes.Black, 4, 4);
            return true;
        }

        public void Go(string url)
        {
            Uri uri;
            if (string.IsNullOrEmpty(url) || !Uri.TryCreate(url.Contains("://") ? url : "http://" + url, UriKind.Absolute, out uri))
                return;
            address = uri.AbsoluteUri;
            if (LoadStarted != null)
                LoadStarted(this, new LoadStartedEventArgs(address, null));
            if (LoadCommited != null)
                LoadCommited(this, new LoadCommitedEventArgs(address));
            if (control != null)
                control.Invalidate();
        }

        public void Go(string url, LoadFlags flags) { Go(url); }
        public INavigation Navigation { get { return this; } }
        public bool Initialized { get { return false; } }
        public IDocument Document { get { return null; } }
        public IWindow Window { get { return null; } }
        public bool Offline { get { return false; } set { } }
        public bool CanGoBack { get { return false; } }
        public bool CanGoForward { get { return false; } }
        public int HistoryCount { get { return 0; } }
        public bool Back() { return false; }
        public bool Forward() { return false; }
        public void Go(int index) { }
        public void Go(int index, bool relative) { }
        public void Home() { }
        public void Reload() { }
        public void Reload(ReloadOption option) { }
        public void Stop() { }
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

        public event AlertEventHandler Alert;
        public event ContextMenuEventHandler ContextMenuShown;
        public event CreateNewWindowEventHandler CreateNewWindow;
        public event EventHandler Focus;
        public event NodeEventHandler KeyDown, KeyPress, KeyUp, MouseClick, MouseDoubleClick, MouseDown, MouseEnter, MouseLeave, MouseMove, MouseUp;
        public event LoadCommitedEventHandler LoadCommited;
        public event LoadFinishedEventHandler LoadFinished;
        public event LoadStartedEventHandler LoadStarted;
        public event NavigationRequestedEventHandler NavigationRequested;
        public event ProgressChangedEventHandler ProgressChanged;
        public event SecurityChangedEventHandler SecurityChanged;
        public event StatusChangedEventHandler StatusChanged;
    }
}
