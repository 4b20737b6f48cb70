// Stand-in for Microsoft.JScript.Vsa.VsaEngine (JScript .NET), which Mono lacks and no registry serves.
// It hands the script itself on to Jint, and keeps the stack of scopes that the callers push and pop.
using System;
using System.Collections.Generic;
using System.Reflection;
using System.Runtime.CompilerServices;
using Jint;

namespace Microsoft.JScript.Vsa
{
    public class VsaEngine
    {
        internal readonly Engine Script;
        private readonly Stack<object> scopes = new Stack<object>();

        private VsaEngine(Assembly assembly)
        {
            Script = new Engine(options => options.AllowClr(assembly));
        }

        // Sets an engine going for the type's assembly: each class there marked [CompilerGlobalScope]
        // is made on the engine's global scope, and its GlobalCode is run.
        public static VsaEngine CreateEngineWithType(RuntimeTypeHandle type)
        {
            Assembly assembly = Type.GetTypeFromHandle(type).Assembly;
            VsaEngine engine = new VsaEngine(assembly);
            GlobalScope global = new GlobalScope(null, engine);
            engine.PushScriptObject(global);
            foreach (Type scopeType in assembly.GetTypes())
            {
                if (scopeType.IsDefined(typeof(CompilerGlobalScopeAttribute), false))
                {
                    object scope = Activator.CreateInstance(scopeType, global);
                    scopeType.GetMethod("GlobalCode").Invoke(scope, null);
                }
            }
            return engine;
        }

        public object ScriptObjectStackTop()
        {
            return scopes.Peek();
        }

        public void PopScriptObject()
        {
            scopes.Pop();
        }

        internal void PushScriptObject(object scope)
        {
            scopes.Push(scope);
        }
    }
}
