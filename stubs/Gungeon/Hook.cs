// Stand-in for MonoMod.RuntimeDetour.Hook (not served by NuGet): a real detour done with Lib.Harmony.
// new Hook(from, to) makes calls of `from` run `to`, whose first parameter is an orig delegate running what was
// there before (an older hook, else the original); Dispose undoes it.
using System;
using System.Collections.Generic;
using System.Linq;
using System.Linq.Expressions;
using System.Reflection;
using HarmonyLib;

namespace MonoMod.RuntimeDetour
{
    public class Hook : IDisposable
    {
        static readonly Dictionary<MethodBase, List<Hook>> hooks = new Dictionary<MethodBase, List<Hook>>();
        [ThreadStatic] static MethodBase bypass;

        readonly MethodBase from;
        readonly MethodInfo to;
        readonly Delegate orig;
        static readonly Harmony harmony = new Harmony("stubs.monomod.hook");

        public Hook(MethodBase from, MethodInfo to)
        {
            // This stub accepts only void targets; MonoMod's Hook also detours methods that return
            // a value.
            if (from is MethodInfo && ((MethodInfo)from).ReturnType != typeof(void)) throw new NotSupportedException("only void methods");
            this.from = from;
            this.to = to;
            var ps = to.GetParameters().Skip(1).Select(p => Expression.Parameter(p.ParameterType)).ToArray();
            var args = Expression.NewArrayInit(typeof(object), ps.Select(p => Expression.Convert(p, typeof(object))));
            orig = Expression.Lambda(to.GetParameters()[0].ParameterType,
                Expression.Call(Expression.Constant(this), typeof(Hook).GetMethod("RunOrig", BindingFlags.Instance | BindingFlags.NonPublic), args), ps).Compile();
            List<Hook> list;
            if (!hooks.TryGetValue(from, out list)) hooks[from] = list = new List<Hook>();
            list.Add(this);
            if (list.Count == 1)
                harmony.Patch(from, new HarmonyMethod(typeof(Hook).GetMethod("Prefix", BindingFlags.Static | BindingFlags.NonPublic)));
        }

        static bool Prefix(MethodBase __originalMethod, object __instance, object[] __args)
        {
            if (bypass == __originalMethod) { bypass = null; return true; }
            var list = hooks[__originalMethod];
            list[list.Count - 1].Run(__instance, __args);
            return false;
        }

        void Run(object instance, object[] args)
        {
            var all = new List<object> { orig };
            if (!from.IsStatic) all.Add(instance);
            all.AddRange(args);
            Invoke(to, null, all.ToArray());
        }

        void RunOrig(object[] args)
        {
            var list = hooks[from];
            int i = list.IndexOf(this);
            var instance = from.IsStatic ? null : args[0];
            var rest = from.IsStatic ? args : args.Skip(1).ToArray();
            if (i > 0) { list[i - 1].Run(instance, rest); return; }
            bypass = from;
            Invoke(from, instance, rest);
        }

        static void Invoke(MethodBase m, object target, object[] args)
        {
            try { m.Invoke(target, args); }
            catch (TargetInvocationException e) { System.Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(e.InnerException).Throw(); }
        }

        public void Dispose()
        {
            List<Hook> list;
            if (!hooks.TryGetValue(from, out list) || !list.Remove(this)) return;
            if (list.Count == 0) harmony.Unpatch(from, HarmonyPatchType.Prefix, harmony.Id);
        }
    }
}
