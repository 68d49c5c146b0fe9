// Stand-in for the game Enter the Gungeon (Assembly-CSharp.dll): only the members the mod calls, plus what its host drives.
using System;
using System.Collections.Generic;
using System.Runtime.CompilerServices;
using Dungeonator;
using UnityEngine;

public enum PlayableCharacters { Pilot, Convict, Robot, Soldier, Guide }

public class GameManager
{
    public static GameManager Instance;
    public PlayerController PrimaryPlayer;
    public RewardManager RewardManager = new RewardManager();
    public Dungeon Dungeon = new Dungeon();
}

public class RewardManager
{
    public GenericLootTable ItemsLootTable;
}

public class PlayerController : MonoBehaviour
{
    public PlayableCharacters characterIdentity;
    public HealthHaver healthHaver = new HealthHaver();
    public PlayerStats stats = new PlayerStats();
    public GunInventory inventory = new GunInventory();
    public List<PassiveItem> passiveItems = new List<PassiveItem>();
    public List<PlayerItem> activeItems = new List<PlayerItem>();
    public List<int> startingPassiveItemIds = new List<int>();
    public int Blanks = 2;
    public event Action<PlayerController> OnReceivedDamage;
    public event Action<PlayerController> OnRoomClearEvent;
    RoomHandler room;

    public PlayerController()
    {
        healthHaver.OnDamaged += () => { if (OnReceivedDamage != null) OnReceivedDamage(this); };
    }

    public void RemoveAllPassiveItems() { passiveItems.Clear(); }

    public void RemovePassiveItem(int pickupId)
    {
        var item = passiveItems.Find(p => p.PickupObjectId == pickupId);
        if (item != null) passiveItems.Remove(item);
    }

    public void ChangeToGunSlot(int slot) { inventory.ChangeToSlot(slot); }

    public void OnRoomCleared() { if (OnRoomClearEvent != null) OnRoomClearEvent(this); }

    // Leaving a room: the room the player stands in is tracked each tick.
    void FixedUpdate()
    {
        var now = transform.position.GetAbsoluteRoom();
        if (now != room && room != null) room.OnExited();
        room = now;
    }
}

public class HealthHaver
{
    float maximumHealth = 3, currentHealth = 3;
    public float Armor;
    public bool NextShotKills;
    public bool IsDead { get; private set; }
    public event Action OnDamaged;

    public float GetMaxHealth() { return maximumHealth; }
    public float GetCurrentHealth() { return currentHealth; }

    public void SetHealthMaximum(float targetValue, float? amountOfHealthToGain = null)
    {
        maximumHealth = targetValue;
        if (amountOfHealthToGain.HasValue) currentHealth += amountOfHealthToGain.Value;
        currentHealth = Math.Min(currentHealth, maximumHealth);
    }

    public void FullHeal() { currentHealth = maximumHealth; }

    public void Die(Vector2 finalDamageDirection) { currentHealth = 0; IsDead = true; }

    public void ApplyDamage(float damage)
    {
        if (NextShotKills) currentHealth = 0;
        else if (Armor > 0) Armor--;
        else currentHealth = Math.Max(0, currentHealth - damage);
        if (currentHealth <= 0) Die(Vector2.zero);
        if (OnDamaged != null) OnDamaged();
    }
}

public class PlayerStats
{
    public enum StatType { Health, Damage, MovementSpeed, Accuracy, ReloadSpeed, RateOfFire, Curse, Coolness, AdditionalBlanksPerFloor }

    readonly Dictionary<StatType, float> baseStats = new Dictionary<StatType, float>
    {
        { StatType.Health, 3 }, { StatType.Damage, 1 }, { StatType.MovementSpeed, 7 }, { StatType.Accuracy, 1 }, { StatType.ReloadSpeed, 1 },
        { StatType.RateOfFire, 1 }, { StatType.Curse, 0 }, { StatType.Coolness, 0 }, { StatType.AdditionalBlanksPerFloor, 0 }
    };

    public void SetBaseStatValue(StatType stat, float value, PlayerController owner) { baseStats[stat] = value; }

    public float GetBaseStatValue(StatType stat) { return baseStats[stat]; }
}

public delegate void GunChangedEvent(Gun previous, Gun current, Gun previousSecondary, Gun currentSecondary, bool newGun);

public class GunInventory
{
    public readonly List<Gun> AllGuns = new List<Gun>();
    public Gun CurrentGun;
    public event GunChangedEvent OnGunChanged;

    public void DestroyAllGuns() { AllGuns.Clear(); CurrentGun = null; }

    public Gun AddGunToInventory(Gun gun, bool makeActive = false)
    {
        AllGuns.Add(gun);
        if (makeActive || CurrentGun == null) ChangeTo(gun, true);
        return gun;
    }

    public void ChangeToSlot(int slot) { ChangeTo(AllGuns[slot], false); }

    void ChangeTo(Gun gun, bool newGun)
    {
        if (gun == CurrentGun) return;
        var previous = CurrentGun;
        CurrentGun = gun;
        if (OnGunChanged != null) OnGunChanged(previous, gun, null, null, newGun);
    }
}

public abstract class PickupObject : MonoBehaviour
{
    public enum ItemQuality { EXCLUDED = -100, SPECIAL = -50, COMMON = 0, D = 1, C = 2, B = 3, A = 4, S = 5 }

    public int PickupObjectId;
    public ItemQuality quality = ItemQuality.C;
    public bool CanBeDropped = true;
    public string EncounterNameOrDisplayName { get { return name; } }

    public abstract void Pickup(PlayerController player);
}

public class Gun : PickupObject
{
    public bool InfiniteAmmo;
    public string DisplayName { get { return name; } }
    public override void Pickup(PlayerController player) { player.inventory.AddGunToInventory(this, true); }
}

public class PassiveItem : PickupObject
{
    public override void Pickup(PlayerController player) { player.passiveItems.Add(this); }
}

public class PlayerItem : PickupObject
{
    public override void Pickup(PlayerController player) { player.activeItems.Add(this); }
}

public static class LootEngine
{
    public static bool TryGivePrefabToPlayer(GameObject item, PlayerController player, bool flipped = false)
    {
        var pickup = item.GetComponent<PickupObject>();
        if (pickup == null) return false;
        pickup.Pickup(player);
        return true;
    }
}

public class PickupObjectDatabase
{
    public static readonly PickupObjectDatabase Instance = new PickupObjectDatabase();
    public readonly List<PickupObject> Objects = new List<PickupObject>();

    public static Gun GetRandomGun()
    {
        var guns = Instance.Objects.FindAll(o => o is Gun);
        return (Gun)guns[UnityEngine.Random.Range(0, guns.Count)];
    }

    public static PickupObject GetRandomPassiveOfQualities(System.Random usedRandom, List<int> excludedIds, params PickupObject.ItemQuality[] qualities)
    {
        var found = Instance.Objects.FindAll(o => o is PassiveItem && Array.IndexOf(qualities, o.quality) >= 0 && !excludedIds.Contains(o.PickupObjectId));
        return found.Count == 0 ? null : found[usedRandom.Next(found.Count)];
    }
}

public class GenericLootTable
{
    public readonly List<PickupObject> defaultItemDrops;
    public GenericLootTable(params PickupObject[] items) { defaultItemDrops = new List<PickupObject>(items); }
}

public class LootData
{
    public GenericLootTable lootTable;

    public PickupObject GetSingleItemForPlayer(PlayerController player, int tierShift = 0)
    {
        var drops = lootTable.defaultItemDrops;
        return drops[UnityEngine.Random.Range(0, drops.Count)];
    }
}

public class Chest : MonoBehaviour
{
    public LootData lootTable = new LootData();
    public List<PickupObject> contents;
    public bool IsRainbowChest;

    // Opening the chest: its contents are determined for the player who opens it, then handed to them.
    public void ForceOpen(PlayerController player)
    {
        DetermineContents(player, 0);
        foreach (var item in contents)
            LootEngine.TryGivePrefabToPlayer(item.gameObject, player, false);
    }

    [MethodImpl(MethodImplOptions.NoInlining)]
    void DetermineContents(PlayerController player, int tierShift = 0)
    {
        contents = new List<PickupObject>();
        for (int i = IsRainbowChest ? 3 : 1; i > 0; i--)
            contents.Add(lootTable.GetSingleItemForPlayer(player, tierShift));
    }
}

public static class Vector3Extensions
{
    public static RoomHandler GetAbsoluteRoom(this Vector3 position)
    {
        return GameManager.Instance.Dungeon.rooms.Find(r => r.Contains(position));
    }
}

namespace Dungeonator
{
    public class Dungeon
    {
        public readonly List<RoomHandler> rooms = new List<RoomHandler>();
    }

    public class RoomHandler
    {
        readonly int x, y, width, height;
        public event Action Exited;

        public RoomHandler(int x, int y, int width, int height) { this.x = x; this.y = y; this.width = width; this.height = height; }

        public bool Contains(Vector3 p) { return p.x >= x && p.x < x + width && p.y >= y && p.y < y + height; }

        public void OnExited() { if (Exited != null) Exited(); }
    }
}
