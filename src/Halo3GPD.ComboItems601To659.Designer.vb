Partial Class Halo3GPD
    Inherits DevComponents.DotNetBar.Office2007Form

#Region " Windows Form Designer generated code "

    Private WithEvents ComboItem601 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem602 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem603 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem604 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem605 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem606 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem607 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem608 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem609 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem610 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem611 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem612 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem613 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem614 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem615 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem616 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem617 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem618 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem619 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem620 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem621 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem622 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem623 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem624 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem625 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem626 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem627 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem628 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem629 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem630 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem631 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem632 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem633 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem634 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem635 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem636 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem637 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem638 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem639 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem640 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem641 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem642 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem643 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem644 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem645 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem646 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem647 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem648 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem649 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem650 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem651 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem652 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem653 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem654 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem655 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem656 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem657 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem658 As DevComponents.Editors.ComboItem
    Private WithEvents ComboItem659 As DevComponents.Editors.ComboItem
#End Region

End Class
