// Stand-in for the ActiveX host System.Windows.Forms.AxHost. There is no COM here and Mono's own
// AxHost throws NotImplementedException, so this class, compiled into AxInterop.TaskCalCC, takes its
// place for AxTaskCal with only the members AxTaskCal and Form1 use. As COM would, EndInit creates
// the control class of this assembly whose Guid is the clsid and hosts it.
using System.ComponentModel;
using System.Drawing;
using System.Reflection;
using System.Runtime.InteropServices;

namespace System.Windows.Forms
{
    public abstract class AxHost : Control, ISupportInitialize
    {
        private readonly Guid clsid;
        private object ocx;

        protected AxHost(string clsid)
        {
            this.clsid = new Guid(clsid);
        }

        /// <summary>The persisted design-time state; null leaves the control's defaults.</summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public State OcxState { get; set; }

        public void BeginInit()
        {
        }

        public void EndInit()
        {
            if (ocx != null) return;
            foreach (Type t in typeof(AxHost).Assembly.GetTypes())
            {
                if (t.IsInterface || !typeof(Control).IsAssignableFrom(t) || t.GUID != clsid) continue;
                Control control = (Control)Activator.CreateInstance(t);
                control.Dock = DockStyle.Fill;
                Controls.Add(control);
                ocx = control;
                AttachInterfaces();
                CreateSink();
                return;
            }
            throw new COMException("Class not registered: {" + clsid + "}");
        }

        public object GetOcx()
        {
            return ocx;
        }

        protected virtual void AttachInterfaces()
        {
        }

        protected virtual void CreateSink()
        {
        }

        protected virtual void DetachSink()
        {
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing && ocx != null) DetachSink();
            base.Dispose(disposing);
        }

        protected static Color GetColorFromOleColor(uint color)
        {
            return ColorTranslator.FromOle(unchecked((int)color));
        }

        protected static uint GetOleColorFromColor(Color color)
        {
            return unchecked((uint)ColorTranslator.ToOle(color));
        }

        protected static Font GetFontFromIFont(object font)
        {
            if (font == null) return null;
            stdole.Font f = (stdole.Font)font;
            FontStyle style = (f.Bold ? FontStyle.Bold : 0) | (f.Italic ? FontStyle.Italic : 0) | (f.Underline ? FontStyle.Underline : 0) | (f.Strikethrough ? FontStyle.Strikeout : 0);
            return new Font(f.Name, (float)f.Size, style);
        }

        protected static object GetIFontFromFont(Font font)
        {
            if (font == null) return null;
            return new OleFont(font.Name, (decimal)font.SizeInPoints, font.Bold, font.Italic, font.Underline, font.Strikeout);
        }

        [AttributeUsage(AttributeTargets.Class, Inherited = false)]
        public sealed class ClsidAttribute : Attribute
        {
            private readonly string val;

            public ClsidAttribute(string clsid)
            {
                val = clsid;
            }

            public string Value
            {
                get { return val; }
            }
        }

        /// <summary>Persisted control state; this stand-in keeps none, so the control's defaults apply.</summary>
        [Serializable]
        public class State
        {
        }

        public enum ActiveXInvokeKind
        {
            MethodInvoke,
            PropertyGet,
            PropertySet
        }

        public class InvalidActiveXStateException : Exception
        {
            private readonly string name;
            private readonly ActiveXInvokeKind kind;

            public InvalidActiveXStateException(string name, ActiveXInvokeKind kind)
            {
                this.name = name;
                this.kind = kind;
            }

            public override string Message
            {
                get { return "The ActiveX control is not created: " + kind + " " + name; }
            }
        }

        /// <summary>
        /// Connects each method of the event interface that the sink implements to the source's
        /// .NET event of the same name; Disconnect removes them again.
        /// </summary>
        public class ConnectionPointCookie
        {
            private readonly object source;
            private readonly Collections.Generic.List<Tuple<EventInfo, Delegate>> links = new Collections.Generic.List<Tuple<EventInfo, Delegate>>();

            public ConnectionPointCookie(object source, object sink, Type eventInterface)
            {
                this.source = source;
                foreach (MethodInfo m in eventInterface.GetMethods())
                {
                    EventInfo ev = source.GetType().GetEvent(m.Name);
                    if (ev == null) throw new COMException("The source has no connection point for " + eventInterface.Name + "." + m.Name);
                    Delegate d = Delegate.CreateDelegate(ev.EventHandlerType, sink, m);
                    ev.AddEventHandler(source, d);
                    links.Add(Tuple.Create(ev, d));
                }
            }

            public void Disconnect()
            {
                foreach (Tuple<EventInfo, Delegate> link in links) link.Item1.RemoveEventHandler(source, link.Item2);
                links.Clear();
            }
        }
    }
}
