// Stands in for the WebKit engine that Mono's WebBrowser loads when MONO_BROWSER_ENGINE=webkit: no browser engine
// can be had here. It keeps each pane's history of addresses and shows the address it holds as plain text in the
// pane; it fetches nothing. It is C#, not Visual Basic, because Visual Basic cannot declare IWebBrowser's
// CreateNewWindow event, whose delegate returns Boolean.
using System;
using System.Collections.Generic;
using System.Windows.Forms;
using Mono.WebBrowser;
using Mono.WebBrowser.DOM;

#pragma warning disable 67 // the events this engine never raises

namespace Mono.WebKit
{
    public class WebBrowser : IWebBrowser, INavigation
    {
        readonly List<string> history = new List<string>();
        int current = -1;
        readonly Label page = new Label { Dock = DockStyle.Fill, UseMnemonic = false };

        public bool Load(IntPtr handle, int width, int height)
        {
            Control.FromHandle(handle)?.Controls.Add(page);
            return true;
        }

        public INavigation Navigation => this;

        public void Go(string url)
        {
            history.RemoveRange(current + 1, history.Count - current - 1);
            history.Add(string.IsNullOrEmpty(url) ? "about:blank" : url);
            Show(current + 1);
        }

        public bool Back()
        {
            if (!CanGoBack) return false;
            Show(current - 1);
            return true;
        }

        public bool Forward()
        {
            if (!CanGoForward) return false;
            Show(current + 1);
            return true;
        }

        void Show(int index)
        {
            current = index;
            string url = history[index];
            page.Text = Uri.TryCreate(url, UriKind.Absolute, out Uri address) ? address.ToString() : url;
            // LoadFinished, which a real engine raises once a page is done, never fires in this
            // stub.
            LoadStarted?.Invoke(this, new LoadStartedEventArgs(url, null));
            LoadCommited?.Invoke(this, new LoadCommitedEventArgs(url));
        }

        public bool CanGoBack => current > 0;
        public bool CanGoForward => current < history.Count - 1;
        public int HistoryCount => history.Count;

        /// <summary>
        /// Always null in this stub, whereas a real engine returns the loaded page's DOM document.
        /// </summary>
        public IDocument Document => null;
        public IWindow Window => null;
        public bool Initialized => true;
        public bool Offline { get; set; }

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
        /// <summary>
        /// These history jumps, Home and Reload do nothing in this stub, unlike a real engine,
        /// which moves to that entry or reloads.
        /// </summary>
        public void Go(int index) { }
        public void Go(int index, bool relative) { }
        public void Go(string url, LoadFlags flags) { }
        public void Home() { }
        public void Reload() { }
        public void Reload(ReloadOption option) { }
        public void Stop() { }

        public event AlertEventHandler Alert;
        public event ContextMenuEventHandler ContextMenuShown;
        public event CreateNewWindowEventHandler CreateNewWindow;
        public event EventHandler Focus;
        public event NodeEventHandler KeyDown;
        public event NodeEventHandler KeyPress;
        public event NodeEventHandler KeyUp;
        public event LoadCommitedEventHandler LoadCommited;
        public event LoadFinishedEventHandler LoadFinished;
        public event LoadStartedEventHandler LoadStarted;
        public event NodeEventHandler MouseClick;
        public event NodeEventHandler MouseDoubleClick;
        public event NodeEventHandler MouseDown;
        public event NodeEventHandler MouseEnter;
        public event NodeEventHandler MouseLeave;
        public event NodeEventHandler MouseMove;
        public event NodeEventHandler MouseUp;
        public event NavigationRequestedEventHandler NavigationRequested;
        public event ProgressChangedEventHandler ProgressChanged;
        public event SecurityChangedEventHandler SecurityChanged;
        public event StatusChangedEventHandler StatusChanged;
    }
}
