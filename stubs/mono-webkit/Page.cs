// Stand-in for the document of a page engine of Mono's WebBrowser control: one page's address and
// HTML, which is both the document and its root element. Members nothing calls throw
// NotSupportedException.
using System;
using System.IO;
using System.Text.RegularExpressions;
using Mono.WebBrowser.DOM;
using static Mono.WebKit.WebBrowser;

namespace Mono.WebKit
{
    class Page : IDocument, IElement
    {
        readonly string url;
        string html;

        public Page(string url, string html)
        {
            this.url = url;
            this.html = html;
        }

        public string Url { get { return url; } }

        public string Title {
            get {
                Match title = Regex.Match(html, "<title>(.*?)</title>", RegexOptions.IgnoreCase | RegexOptions.Singleline);
                return title.Success ? title.Groups[1].Value.Trim() : "";
            }
            set { throw No(); }
        }

        /// <summary>
        /// The document returns itself as its root element, unlike a real DOM, where
        /// documentElement is a separate html element node.
        /// </summary>
        public IElement DocumentElement { get { return this; } }

        // Setting it replaces the page's HTML (WebBrowser.DocumentText uses it).
        public string OuterHTML {
            get { return html; }
            set { html = value; }
        }

        // IDocument
        public IAttribute CreateAttribute(string name) => throw No();
        public IElement CreateElement(string tagName) => throw No();
        public IElement GetElement(int x, int y) => throw No();
        public IElement GetElementById(string id) => throw No();
        public IElementCollection GetElementsByTagName(string id) => throw No();
        public string InvokeScript(string script) => throw No();
        public void Write(string text) => throw No();
        public IElement Active => throw No();
        public string ActiveLinkColor { get => throw No(); set => throw No(); }
        public IElementCollection Anchors => throw No();
        public IElementCollection Applets => throw No();
        public string BackColor { get => throw No(); set => throw No(); }
        public string Background { get => throw No(); set => throw No(); }
        public IElement Body => throw No();
        public string Charset { get => throw No(); set => throw No(); }
        public string Cookie { get => throw No(); set => throw No(); }
        public IDocumentType DocType => throw No();
        public string Domain => throw No();
        public string ForeColor { get => throw No(); set => throw No(); }
        public IElementCollection Forms => throw No();
        public IElementCollection Images => throw No();
        public IDOMImplementation Implementation => throw No();
        public string LinkColor { get => throw No(); set => throw No(); }
        public IElementCollection Links => throw No();
        public IStylesheetList Stylesheets => throw No();
        public string VisitedLinkColor { get => throw No(); set => throw No(); }
        public IWindow Window => throw No();
        public event EventHandler LoadStopped { add { } remove { } }

        // IElement
        public IElement AppendChild(IElement child) => throw No();
        public void Blur() => throw No();
        public void Focus() => throw No();
        public string GetAttribute(string name) => throw No();
        public bool HasAttribute(string name) => throw No();
        public void ScrollIntoView(bool alignWithTop) => throw No();
        public void SetAttribute(string name, string value) => throw No();
        public IElementCollection All => throw No();
        public IElementCollection Children => throw No();
        public int ClientHeight => throw No();
        public int ClientWidth => throw No();
        public Stream ContentStream => throw No();
        public bool Disabled { get => throw No(); set => throw No(); }
        public string InnerHTML { get => throw No(); set => throw No(); }
        public string InnerText { get => throw No(); set => throw No(); }
        public int OffsetHeight => throw No();
        public int OffsetLeft => throw No();
        public IElement OffsetParent => throw No();
        public int OffsetTop => throw No();
        public int OffsetWidth => throw No();
        public string OuterText { get => throw No(); set => throw No(); }
        public int ScrollHeight => throw No();
        public int ScrollLeft { get => throw No(); set => throw No(); }
        public int ScrollTop { get => throw No(); set => throw No(); }
        public int ScrollWidth => throw No();
        public string Style { get => throw No(); set => throw No(); }
        public int TabIndex { get => throw No(); set => throw No(); }
        public string TagName => throw No();

        // INode
        public INode AppendChild(INode child) => throw No();
        public void AttachEventHandler(string eventName, Delegate handler) => throw No();
        public void AttachEventHandler(string eventName, EventHandler handler) => throw No();
        public void DetachEventHandler(string eventName, Delegate handler) => throw No();
        public void DetachEventHandler(string eventName, EventHandler handler) => throw No();
        public void FireEvent(string eventName) => throw No();
        public INode InsertBefore(INode newChild, INode refChild) => throw No();
        public INode RemoveChild(INode child) => throw No();
        public INode ReplaceChild(INode newChild, INode oldChild) => throw No();
        public IntPtr AccessibleObject => throw No();
        public IAttributeCollection Attributes => throw No();
        public INodeList ChildNodes => throw No();
        public INode FirstChild => throw No();
        public INode LastChild => throw No();
        public string LocalName => throw No();
        public INode Next => throw No();
        public IDocument Owner => throw No();
        public INode Parent => throw No();
        public INode Previous => throw No();
        public NodeType Type => throw No();
        public string Value { get => throw No(); set => throw No(); }
        /// <summary>
        /// These events drop every handler, so none ever runs in this stub, whereas a real engine
        /// raises them when the user clicks, types or moves the mouse over a node.
        /// </summary>
        public event NodeEventHandler Click { add { } remove { } }
        public event NodeEventHandler DoubleClick { add { } remove { } }
        public event NodeEventHandler KeyDown { add { } remove { } }
        public event NodeEventHandler KeyPress { add { } remove { } }
        public event NodeEventHandler KeyUp { add { } remove { } }
        public event NodeEventHandler MouseDown { add { } remove { } }
        public event NodeEventHandler MouseEnter { add { } remove { } }
        public event NodeEventHandler MouseLeave { add { } remove { } }
        public event NodeEventHandler MouseMove { add { } remove { } }
        public event NodeEventHandler MouseOver { add { } remove { } }
        public event NodeEventHandler MouseUp { add { } remove { } }
        public event NodeEventHandler OnBlur { add { } remove { } }
        public event NodeEventHandler OnFocus { add { } remove { } }
    }
}
