namespace exp5_2.My {

[global::Microsoft.VisualBasic.CompilerServices.StandardModuleAttribute()]
[global::System.CodeDom.Compiler.GeneratedCodeAttribute("MyTemplate", "8.0.0.0")]
[global::Microsoft.VisualBasic.HideModuleNameAttribute()]
internal sealed class MyProject {
    private static readonly global::exp5_2.My.MyProject.ThreadSafeObjectProvider<global::exp5_2.My.MyComputer> m_ComputerObjectProvider = new global::exp5_2.My.MyProject.ThreadSafeObjectProvider<global::exp5_2.My.MyComputer>();
    
    [global::System.ComponentModel.Design.HelpKeywordAttribute("My.Computer")]
    internal static global::exp5_2.My.MyComputer Computer {
        [global::System.Diagnostics.DebuggerHiddenAttribute()]
        get {
            return global::exp5_2.My.MyProject.m_ComputerObjectProvider.GetInstance;
        }
    }
    
    private static readonly global::exp5_2.My.MyProject.ThreadSafeObjectProvider<global::exp5_2.My.MyApplication> m_AppObjectProvider = new global::exp5_2.My.MyProject.ThreadSafeObjectProvider<global::exp5_2.My.MyApplication>();
    
    [global::System.ComponentModel.Design.HelpKeywordAttribute("My.Application")]
    internal static global::exp5_2.My.MyApplication Application {
        [global::System.Diagnostics.DebuggerHiddenAttribute()]
        get {
            return global::exp5_2.My.MyProject.m_AppObjectProvider.GetInstance;
        }
    }
    
    private static readonly global::exp5_2.My.MyProject.ThreadSafeObjectProvider<global::Microsoft.VisualBasic.ApplicationServices.User> m_UserObjectProvider = new global::exp5_2.My.MyProject.ThreadSafeObjectProvider<global::Microsoft.VisualBasic.ApplicationServices.User>();
    
    [global::System.ComponentModel.Design.HelpKeywordAttribute("My.User")]
    internal static global::Microsoft.VisualBasic.ApplicationServices.User User {
        [global::System.Diagnostics.DebuggerHiddenAttribute()]
        get {
            return global::exp5_2.My.MyProject.m_UserObjectProvider.GetInstance;
        }
    }

    private static global::exp5_2.My.MyProject.ThreadSafeObjectProvider<global::exp5_2.My.MyProject.MyForms> m_MyFormsObjectProvider = new global::exp5_2.My.MyProject.ThreadSafeObjectProvider<global::exp5_2.My.MyProject.MyForms>();

    [global::System.ComponentModel.Design.HelpKeywordAttribute("My.Forms")]
    internal static global::exp5_2.My.MyProject.MyForms Forms {
        [global::System.Diagnostics.DebuggerHiddenAttribute()]
        get {
            return global::exp5_2.My.MyProject.m_MyFormsObjectProvider.GetInstance;
        }
    }

    private static readonly global::exp5_2.My.MyProject.ThreadSafeObjectProvider<global::exp5_2.My.MyProject.MyWebServices> m_MyWebServicesObjectProvider = new global::exp5_2.My.MyProject.ThreadSafeObjectProvider<global::exp5_2.My.MyProject.MyWebServices>();

    [global::System.ComponentModel.Design.HelpKeywordAttribute("My.WebServices")]
    internal static global::exp5_2.My.MyProject.MyWebServices WebServices {
        [global::System.Diagnostics.DebuggerHiddenAttribute()]
        get {
            return global::exp5_2.My.MyProject.m_MyWebServicesObjectProvider.GetInstance;
        }
    }

    [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
    [global::Microsoft.VisualBasic.MyGroupCollection("System.Windows.Forms.Form", "Create__Instance__", "Dispose__Instance__", "My.MyProject.Forms")]
    internal sealed class MyForms {

        public exp5_2.Form1 m_Form1;
        
        [global::System.ThreadStaticAttribute()]
        private static global::System.Collections.Hashtable m_FormBeingCreated;
        
        public exp5_2.Form1 Form1 {
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            get {
                this.m_Form1 = global::exp5_2.My.MyProject.MyForms.Create__Instance__<exp5_2.Form1>(this.m_Form1);
                return this.m_Form1;
            }
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            set {
                if ((value == this.m_Form1)) {
                    return;
                }
                if ((value != null)) {
                    throw new global::System.ArgumentException("Property can only be set to Nothing");
                }
                this.Dispose__Instance__(ref this.m_Form1);
            }
        }
        
        [global::System.Diagnostics.DebuggerHiddenAttribute()]
        private static T Create__Instance__<T>(T instance) where T : global::System.Windows.Forms.Form, new() {
            bool SetProjectError(global::System.Exception exception) {
                global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(exception);
                return true;
            }
            if (((instance == null) 
                        || instance.IsDisposed)) {
                if ((global::exp5_2.My.MyProject.MyForms.m_FormBeingCreated != null)) {
                    if (global::exp5_2.My.MyProject.MyForms.m_FormBeingCreated.ContainsKey(typeof(T))) {
                        throw new global::System.InvalidOperationException(global::Microsoft.VisualBasic.CompilerServices.Utils.GetResourceString("WinForms_RecursiveFormCreate", new string[0]));
                    }
                }
                else {
                    global::exp5_2.My.MyProject.MyForms.m_FormBeingCreated = new global::System.Collections.Hashtable();
                }
                global::exp5_2.My.MyProject.MyForms.m_FormBeingCreated.Add(typeof(T), null);
                try {
                    return new T();
                }
                catch (global::System.Reflection.TargetInvocationException exc) when (SetProjectError(exc) && exc.InnerException != null) {
                    throw new global::System.InvalidOperationException(global::Microsoft.VisualBasic.CompilerServices.Utils.GetResourceString("WinForms_SeeInnerException", new string[1] { exc.InnerException.Message }), exc.InnerException);
                } finally {
                    global::exp5_2.My.MyProject.MyForms.m_FormBeingCreated.Remove(typeof(T));
                }
            }
            return instance;
        }
        
        [global::System.Diagnostics.DebuggerHiddenAttribute()]
        private void Dispose__Instance__<T>(ref T instance) where T : global::System.Windows.Forms.Form {
            instance.Dispose();
            instance = null;
        }
        
        [global::System.Diagnostics.DebuggerHiddenAttribute()]
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
        public MyForms() {
        }
        
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
        public override bool Equals(object o) {
            return base.Equals(o);
        }
        
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
        public override int GetHashCode() {
            return base.GetHashCode();
        }
        
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
        internal new global::System.Type GetType() {
            return typeof(global::exp5_2.My.MyProject.MyForms);
        }

        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
        public override string ToString() {
            return base.ToString();
        }
    }
    
    [global::Microsoft.VisualBasic.MyGroupCollection("System.Web.Services.Protocols.SoapHttpClientProtocol", "Create__Instance__", "Dispose__Instance__", "")]
    [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
    internal sealed class MyWebServices {
        
        [global::System.Diagnostics.DebuggerHiddenAttribute()]
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
        public override bool Equals(object o) {
            return base.Equals(o);
        }
        
        [global::System.Diagnostics.DebuggerHiddenAttribute()]
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
        public override int GetHashCode() {
            return base.GetHashCode();
        }
        
        [global::System.Diagnostics.DebuggerHiddenAttribute()]
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
        internal new global::System.Type GetType() {
            return typeof(global::exp5_2.My.MyProject.MyWebServices);
        }
        
        [global::System.Diagnostics.DebuggerHiddenAttribute()]
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
        public override string ToString() {
            return base.ToString();
        }
        
        [global::System.Diagnostics.DebuggerHiddenAttribute()]
        private static T Create__Instance__<T>(T instance) where T : new() {
            if ((instance == null)) {
                return new T();
            }
            else {
                return instance;
            }
        }
        
        [global::System.Diagnostics.DebuggerHiddenAttribute()]
        private void Dispose__Instance__<T>(ref T instance) {
            instance = default(T);
        }
        
        [global::System.Diagnostics.DebuggerHiddenAttribute()]
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
        public MyWebServices() {
        }
    }

    [global::System.Runtime.InteropServices.ComVisibleAttribute(false)]
    [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
    internal sealed class ThreadSafeObjectProvider<T> where T : new() {
        [global::System.ThreadStaticAttribute()]
        private static T m_ThreadStaticValue;

        internal T GetInstance {
            [global::System.Diagnostics.DebuggerHiddenAttribute()]
            get {
                if ((global::exp5_2.My.MyProject.ThreadSafeObjectProvider<T>.m_ThreadStaticValue == null)) {
                    global::exp5_2.My.MyProject.ThreadSafeObjectProvider<T>.m_ThreadStaticValue = new T();
                }
                return global::exp5_2.My.MyProject.ThreadSafeObjectProvider<T>.m_ThreadStaticValue;
            }
        }
        
        [global::System.Diagnostics.DebuggerHiddenAttribute()]
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
        public ThreadSafeObjectProvider() {
        }
    }
}
}
