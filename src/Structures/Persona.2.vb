Namespace Structures
''' <summary>
''' None is the first member, so an unset AffinityType reads as None.
''' </summary>
Public Enum AffinityType
    None
    Weak
    Resist
    Null
    Reflect
    Absorb
End Enum

Public Enum Ailments
    Enervation
    Exhaustion
    Rage
    Confusion
    Poison
    Silence
    Fear
    InstantDeath
    None
    InstantKOScaredEnemies
End Enum

End Namespace
