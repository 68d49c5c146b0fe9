/*
 * Console command that attaches a HealthLimiter to the primary player, turning the run into
 * one-heart, no-armor play. The limiter resets health on start, after each cleared room and
 * whenever a room it has seen is exited; any damage arms NextShotKills, so the next hit kills
 * unless a reset comes first. Kill undoes every subscription it made.
 */
using System.Collections.Generic;
using Dungeonator;
using UnityEngine;

namespace Gungeon
{
    class TheLost
    {
        public static void Init(string[] args)
        {
            PlayerController player;
            player = GameManager.Instance.PrimaryPlayer;

            if (player != null)
            {
                // Robot only gets a warning; the limiter is still attached.
                if (player.characterIdentity == PlayableCharacters.Robot)
                {
                    ETGModConsole.Log("Robot machine broke. Try another character.");
                }

                // Checked first so a repeated command doesn't stack a second limiter.
                if (player.GetComponent<HealthLimiter>() == null)
                {
                    player.gameObject.AddComponent<HealthLimiter>();
                }

                ETGModConsole.Log("--Good luck lol--");
            }
            else
            {
                ETGModConsole.Log("--Error: Could not find player!--");
            }
        }


        void LimitHealth()
        {
            var player = GameManager.Instance.PrimaryPlayer;

            player.healthHaver.SetHealthMaximum(2, 2);
            player.stats.SetBaseStatValue(PlayerStats.StatType.Health, 1, player);
        }


        public class HealthLimiter : MonoBehaviour
        {
            PlayerController player;
            /// <summary>
            /// Rooms whose Exited event already has the reset, kept so each is subscribed once and
            /// Kill can unsubscribe them.
            /// </summary>
            List<RoomHandler> visitedRooms = new List<RoomHandler>();

            void Start()
            {
                player = GetComponent<PlayerController>();
                player.OnReceivedDamage += CheckZeroHealth;
                player.OnRoomClearEvent += ResetHP;
                ResetHealthMaximum();
            }

            /// <summary>
            /// Clears the kill flag armed by damage, heals fully, then pins max and base health at
            /// 1 and removes armor.
            /// </summary>
            void ResetHealthMaximum()
            {
                player.healthHaver.NextShotKills = false;
                player.healthHaver.FullHeal();
                player.healthHaver.SetHealthMaximum(1, 2);
                player.stats.SetBaseStatValue(PlayerStats.StatType.Health, 1, player);
                player.healthHaver.Armor = 0;
            }

            private void FixedUpdate()
            {
                if (player != null)
                {
                    RoomHandler room = transform.position.GetAbsoluteRoom();
                    if (!visitedRooms.Contains(room))
                    {
                        room.Exited += ResetHealthMaximum;
                        visitedRooms.Add(room);
                    }
                    // Armor is zeroed every physics tick, so armor picked up never lasts.
                    player.healthHaver.Armor = 0;
                }
            }

            void CheckZeroHealth(PlayerController p)
            {
                // Damage doesn't kill here; it marks the next shot as lethal.
                player.healthHaver.NextShotKills = true;
            }

            void ResetHP(PlayerController p)
            {
                ResetHealthMaximum();
            }

            public void Kill()
            {
                if (player != null)
                {
                    player.OnReceivedDamage -= CheckZeroHealth;
                    player.OnRoomClearEvent -= ResetHP;
                }
                foreach (RoomHandler room in visitedRooms)
                {
                    room.Exited -= ResetHealthMaximum;
                }
                visitedRooms.Clear();
                Destroy(this);
            }
        }
    }
}
