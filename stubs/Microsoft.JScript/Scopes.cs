// Stand-in for the scopes of Microsoft.JScript (JScript .NET), which Mono lacks and no registry serves:
// GlobalScope, StackFrame and JSLocalField, the scope interface INeedEngine and JSFunctionAttribute.
using System;
using Microsoft.JScript.Vsa;

namespace Microsoft.JScript
{
    public interface INeedEngine
    {
        VsaEngine GetEngine();
        void SetEngine(VsaEngine engine);
    }

    // Names are looked up in the engine's one script scope, so a scope's parent isn't kept.
    public class GlobalScope
    {
        public VsaEngine engine;

        public GlobalScope(GlobalScope parent, VsaEngine engine)
        {
            this.engine = engine;
        }
    }

    public class JSLocalField
    {
        internal readonly string Name;
        internal readonly int Slot;

        public JSLocalField(string name, RuntimeTypeHandle handle, int slotNumber)
        {
            Name = name;
            Slot = slotNumber;
        }
    }

    // A method's locals, a slot each, which JScriptEvaluate shows to the script by their names.
    public class StackFrame
    {
        public object[] localVars;
        internal readonly JSLocalField[] Fields;

        private StackFrame(JSLocalField[] fields)
        {
            Fields = fields;
            localVars = new object[fields.Length];
        }

        public static void PushStackFrameForMethod(object thisObj, JSLocalField[] fields, VsaEngine engine)
        {
            engine.PushScriptObject(new StackFrame(fields));
        }
    }

    public enum JSFunctionAttributeEnum
    {
        HasStackFrame
    }

    // Marks a method that keeps its locals in a StackFrame; nothing here reads the mark.
    [AttributeUsage(AttributeTargets.Method)]
    public class JSFunctionAttribute : Attribute
    {
        public JSFunctionAttribute(JSFunctionAttributeEnum attributeValue)
        {
        }
    }
}
