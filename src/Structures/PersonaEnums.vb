Namespace Structures
''' <summary>
''' Card order, numbered as Persona.SetRequiredMaxxedLink numbers them. None means any arcana.
''' </summary>
Public Enum Arcana
    Fool
    Magician
    Priestess
    Empress
    Emperor
    Hierophant
    Lovers
    Chariot
    Justice
    Hermit
    Fortune
    Strength
    HangedMan
    Death
    Temperance
    Devil
    Tower
    Star
    Moon
    Sun
    Judgement
    World
    None
End Enum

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
