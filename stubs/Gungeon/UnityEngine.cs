// Stand-in for the Unity engine (UnityEngine.dll): only the members the mod calls, plus the tick the engine runs.
using System.Collections.Generic;
using System.Reflection;

namespace UnityEngine
{
    public class Object
    {
        public virtual string name { get; set; }

        /// <summary>
        /// Only components are removed here, and at once; Unity also destroys GameObjects and
        /// defers the destruction to the end of the frame.
        /// </summary>
        public static void Destroy(Object obj)
        {
            var c = obj as Component;
            if (c != null) c.gameObject.components.Remove(c);
        }
    }

    public class GameObject : Object
    {
        public static readonly List<GameObject> Live = new List<GameObject>();
        internal readonly List<Component> components = new List<Component>();
        readonly HashSet<Component> started = new HashSet<Component>();
        public Transform transform = new Transform();

        public GameObject(string name)
        {
            this.name = name;
            Live.Add(this);
        }

        /// <summary>
        /// No Awake or OnEnable is called here, unlike Unity, which calls them when the component
        /// is added.
        /// </summary>
        public T AddComponent<T>() where T : Component, new()
        {
            var c = new T();
            c.gameObject = this;
            components.Add(c);
            return c;
        }

        public T GetComponent<T>() where T : class
        {
            foreach (var c in components)
                if (c is T) return c as T;
            return null;
        }

        // The engine's physics tick: each MonoBehaviour gets its Start once, then FixedUpdate.
        public static void Tick()
        {
            foreach (var go in Live.ToArray())
                foreach (var c in go.components.ToArray())
                {
                    if (!(c is MonoBehaviour) || !go.components.Contains(c)) continue;
                    if (go.started.Add(c)) Call(c, "Start");
                    Call(c, "FixedUpdate");
                }
        }

        static void Call(Component c, string method)
        {
            var m = c.GetType().GetMethod(method, BindingFlags.Instance | BindingFlags.Public | BindingFlags.NonPublic);
            if (m != null) m.Invoke(c, null);
        }
    }

    public class Component : Object
    {
        public GameObject gameObject;
        public Transform transform { get { return gameObject.transform; } }
        public override string name { get { return gameObject.name; } set { gameObject.name = value; } }
        public T GetComponent<T>() where T : class { return gameObject.GetComponent<T>(); }
    }

    public class MonoBehaviour : Component { }

    public class Transform
    {
        public Vector3 position;
    }

    public struct Vector2
    {
        public float x, y;
        public static Vector2 zero { get { return new Vector2(); } }
    }

    public struct Vector3
    {
        public float x, y, z;
        public Vector3(float x, float y, float z) { this.x = x; this.y = y; this.z = z; }
    }

    public static class Random
    {
        static readonly System.Random rng = new System.Random();

        public static float value { get { return (float)rng.NextDouble(); } }

        // Unity: min inclusive, max exclusive for ints; both inclusive for floats.
        public static int Range(int min, int max) { return max <= min ? min : rng.Next(min, max); }
        public static float Range(float min, float max) { return min + (max - min) * value; }
    }
}
