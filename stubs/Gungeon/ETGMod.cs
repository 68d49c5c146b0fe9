// Stand-in for the mod loader (ETGMod): only the members the mod calls, plus the console's running of a command line.
using System;
using System.Collections.Generic;

public abstract class ETGModule
{
    public abstract void Init();
    public abstract void Start();
    public abstract void Exit();
}

public class ConsoleCommandGroup
{
    readonly Dictionary<string, Action<string[]>> groups = new Dictionary<string, Action<string[]>>();

    public void AddGroup(string key, Action<string[]> action) { groups.Add(key, action); }

    public bool Run(string key, string[] args)
    {
        Action<string[]> action;
        if (!groups.TryGetValue(key, out action)) return false;
        action(args);
        return true;
    }
}

public static class ETGModConsole
{
    public static ConsoleCommandGroup Commands = new ConsoleCommandGroup();
    public static readonly List<string> Lines = new List<string>();

    public static void Log(string text, bool debuglog = false) { Lines.Add(text); }

    // What the console does with a typed line: the first word names the command, the rest are its arguments.
    public static void RunCommand(string line)
    {
        var words = line.Split(new[] { ' ' }, StringSplitOptions.RemoveEmptyEntries);
        var args = new string[words.Length - 1];
        Array.Copy(words, 1, args, 0, args.Length);
        if (!Commands.Run(words[0], args)) Log("Command " + words[0] + " not found.");
    }
}

namespace Gungeon
{
    public static class Game
    {
        public static readonly ItemDB Items = new ItemDB();
        public static PlayerController PrimaryPlayer { get { return GameManager.Instance.PrimaryPlayer; } }
    }

    public class ItemDB
    {
        readonly Dictionary<string, PickupObject> byId = new Dictionary<string, PickupObject>();

        public PickupObject this[string id]
        {
            get { PickupObject item; return byId.TryGetValue(id, out item) ? item : null; }
        }

        public IEnumerable<string> AllIDs { get { return byId.Keys; } }

        // Adding an item enters it in the game's database under the next pickup ID.
        public void Add(string id, PickupObject item)
        {
            item.PickupObjectId = PickupObjectDatabase.Instance.Objects.Count;
            PickupObjectDatabase.Instance.Objects.Add(item);
            byId.Add(id, item);
        }
    }
}
