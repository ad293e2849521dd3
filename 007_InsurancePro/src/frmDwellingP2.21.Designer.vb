Partial Class frmDwellingP2
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Me._ctlLabel_498 = New System.Windows.Forms.Label
        Me._ctlLabel_499 = New System.Windows.Forms.Label
        Me._ctlLabel_500 = New System.Windows.Forms.Label
        Me._ctlLabel_501 = New System.Windows.Forms.Label
        Me._ctlLabel_502 = New System.Windows.Forms.Label
        Me._ctlLabel_503 = New System.Windows.Forms.Label
        Me._ctlLabel_504 = New System.Windows.Forms.Label
        Me._ctlLabel_505 = New System.Windows.Forms.Label
        Me._ctlLabel_506 = New System.Windows.Forms.Label
        Me._ctlLabel_507 = New System.Windows.Forms.Label
        Me._ctlLabel_508 = New System.Windows.Forms.Label
        Me._ctlLabel_509 = New System.Windows.Forms.Label
        Me._ctlLabel_510 = New System.Windows.Forms.Label
        Me._ctlLabel_511 = New System.Windows.Forms.Label
        Me._ctlLabel_512 = New System.Windows.Forms.Label
        Me._ctlLabel_513 = New System.Windows.Forms.Label
        Me._ctlLabel_514 = New System.Windows.Forms.Label
        Me._ctlLabel_515 = New System.Windows.Forms.Label
        Me._ctlLabel_516 = New System.Windows.Forms.Label
        Me._ctlLabel_517 = New System.Windows.Forms.Label
        Me._ctlLabel_518 = New System.Windows.Forms.Label
        Me._ctlLabel_519 = New System.Windows.Forms.Label
        Me._ctlLabel_520 = New System.Windows.Forms.Label
        Me._ctlLabel_521 = New System.Windows.Forms.Label
        Me._ctlLabel_522 = New System.Windows.Forms.Label
        Me._ctlLabel_523 = New System.Windows.Forms.Label
        Me._ctlLabel_524 = New System.Windows.Forms.Label
        Me._ctlLabel_525 = New System.Windows.Forms.Label
        Me._ctlLabel_526 = New System.Windows.Forms.Label
        Me._ctlLabel_527 = New System.Windows.Forms.Label
        Me._ctlLabel_528 = New System.Windows.Forms.Label
        Me._ctlLabel_529 = New System.Windows.Forms.Label
        Me._ctlLabel_530 = New System.Windows.Forms.Label
        Me._ctlLabel_531 = New System.Windows.Forms.Label
        Me._ctlLabel_532 = New System.Windows.Forms.Label
        Me._ctlLabel_533 = New System.Windows.Forms.Label
        Me._ctlLabel_534 = New System.Windows.Forms.Label
        Me._ctlLabel_535 = New System.Windows.Forms.Label
        Me._ctlLabel_536 = New System.Windows.Forms.Label
        Me._ctlLabel_537 = New System.Windows.Forms.Label
        Me._ctlLabel_538 = New System.Windows.Forms.Label
        Me._ctlLabel_539 = New System.Windows.Forms.Label
        Me._ctlLabel_540 = New System.Windows.Forms.Label
        Me._ctlLabel_541 = New System.Windows.Forms.Label
        Me._ctlLabel_542 = New System.Windows.Forms.Label
        Me._ctlLabel_543 = New System.Windows.Forms.Label
        Me._ctlLabel_544 = New System.Windows.Forms.Label
        Me._ctlLabel_545 = New System.Windows.Forms.Label
        Me._ctlLabel_546 = New System.Windows.Forms.Label
        Me._ctlLabel_547 = New System.Windows.Forms.Label
        Me._ctlLabel_548 = New System.Windows.Forms.Label
        Me._ctlLabel_549 = New System.Windows.Forms.Label
        Me._ctlLabel_550 = New System.Windows.Forms.Label
        Me._ctlLabel_551 = New System.Windows.Forms.Label
        Me._ctlLabel_552 = New System.Windows.Forms.Label
        Me._ctlLabel_553 = New System.Windows.Forms.Label
        Me._ctlLabel_554 = New System.Windows.Forms.Label
        Me._ctlLabel_555 = New System.Windows.Forms.Label
        Me._ctlLabel_556 = New System.Windows.Forms.Label
        Me._ctlLabel_557 = New System.Windows.Forms.Label
        Me._ctlLabel_558 = New System.Windows.Forms.Label
        Me._ctlLabel_559 = New System.Windows.Forms.Label
        Me._ctlLabel_560 = New System.Windows.Forms.Label
        Me._ctlLabel_561 = New System.Windows.Forms.Label
        Me._ctlLabel_562 = New System.Windows.Forms.Label
        Me._ctlLabel_563 = New System.Windows.Forms.Label
        Me._ctlLabel_564 = New System.Windows.Forms.Label
        Me._ctlLabel_565 = New System.Windows.Forms.Label
        Me._ctlLabel_566 = New System.Windows.Forms.Label
        Me._ctlLabel_567 = New System.Windows.Forms.Label
        Me._ctlLabel_568 = New System.Windows.Forms.Label
        Me._ctlLabel_569 = New System.Windows.Forms.Label
        Me._ctlLabel_570 = New System.Windows.Forms.Label
        Me._ctlLabel_571 = New System.Windows.Forms.Label
        Me._ctlLabel_572 = New System.Windows.Forms.Label
        Me._ctlLabel_573 = New System.Windows.Forms.Label
        Me._ctlLabel_574 = New System.Windows.Forms.Label
        Me._ctlLabel_575 = New System.Windows.Forms.Label
        Me._ctlLabel_576 = New System.Windows.Forms.Label
        Me._ctlLabel_577 = New System.Windows.Forms.Label
        Me._ctlLabel_578 = New System.Windows.Forms.Label
        Me._ctlLabel_579 = New System.Windows.Forms.Label
        Me._ctlLabel_580 = New System.Windows.Forms.Label
        Me._ctlLabel_581 = New System.Windows.Forms.Label
        Me._ctlLabel_582 = New System.Windows.Forms.Label
        Me._ctlLabel_583 = New System.Windows.Forms.Label
        Me._ctlLabel_584 = New System.Windows.Forms.Label
        Me._ctlLabel_585 = New System.Windows.Forms.Label
        Me._ctlLabel_586 = New System.Windows.Forms.Label
        Me._ctlLabel_587 = New System.Windows.Forms.Label
        Me._ctlLabel_588 = New System.Windows.Forms.Label
        Me._ctlLabel_589 = New System.Windows.Forms.Label
        Me._ctlLabel_590 = New System.Windows.Forms.Label
        Me._ctlLabel_591 = New System.Windows.Forms.Label
        Me._ctlLabel_592 = New System.Windows.Forms.Label
        Me._ctlLabel_593 = New System.Windows.Forms.Label
        Me._ctlLabel_594 = New System.Windows.Forms.Label
        Me._ctlLabel_595 = New System.Windows.Forms.Label
        Me._ctlLabel_596 = New System.Windows.Forms.Label
        Me._ctlLabel_597 = New System.Windows.Forms.Label
        Me._ctlLabel_598 = New System.Windows.Forms.Label
        Me._ctlLabel_599 = New System.Windows.Forms.Label
        Me._ctlLabel_600 = New System.Windows.Forms.Label
        Me._ctlLabel_601 = New System.Windows.Forms.Label
        Me._ctlLabel_602 = New System.Windows.Forms.Label
        Me._ctlLabel_603 = New System.Windows.Forms.Label
        Me._ctlLabel_604 = New System.Windows.Forms.Label
        Me._ctlLabel_605 = New System.Windows.Forms.Label
        Me._ctlLabel_606 = New System.Windows.Forms.Label
        Me._ctlLabel_607 = New System.Windows.Forms.Label
        Me._ctlLabel_608 = New System.Windows.Forms.Label
        Me._ctlLabel_609 = New System.Windows.Forms.Label
        Me._ctlLabel_610 = New System.Windows.Forms.Label
        Me._ctlLabel_611 = New System.Windows.Forms.Label
        Me._ctlLabel_612 = New System.Windows.Forms.Label
        Me._ctlLabel_613 = New System.Windows.Forms.Label
        Me._ctlLabel_614 = New System.Windows.Forms.Label
        Me._ctlLabel_615 = New System.Windows.Forms.Label
        Me._ctlLabel_616 = New System.Windows.Forms.Label
        Me._ctlLabel_617 = New System.Windows.Forms.Label
        Me._ctlLabel_618 = New System.Windows.Forms.Label
        Me._ctlLabel_619 = New System.Windows.Forms.Label
        Me._ctlLabel_620 = New System.Windows.Forms.Label
        Me._ctlLabel_621 = New System.Windows.Forms.Label
        Me._ctlLabel_622 = New System.Windows.Forms.Label
        Me._ctlLabel_623 = New System.Windows.Forms.Label
        Me._ctlLabel_624 = New System.Windows.Forms.Label
        Me._ctlLabel_625 = New System.Windows.Forms.Label
        Me._ctlLabel_626 = New System.Windows.Forms.Label
        Me._ctlLabel_627 = New System.Windows.Forms.Label
        Me._ctlLabel_628 = New System.Windows.Forms.Label
        Me._ctlLabel_629 = New System.Windows.Forms.Label
        Me._ctlLabel_630 = New System.Windows.Forms.Label
        Me._ctlLabel_631 = New System.Windows.Forms.Label
        Me._ctlLabel_632 = New System.Windows.Forms.Label
        Me._ctlLabel_633 = New System.Windows.Forms.Label
        Me._ctlLabel_634 = New System.Windows.Forms.Label
        Me._ctlLabel_635 = New System.Windows.Forms.Label
        Me._ctlLabel_636 = New System.Windows.Forms.Label
        Me._ctlLabel_637 = New System.Windows.Forms.Label
        Me._ctlLabel_638 = New System.Windows.Forms.Label
        Me._ctlLabel_639 = New System.Windows.Forms.Label
        Me._ctlLabel_640 = New System.Windows.Forms.Label
        Me._ctlLabel_641 = New System.Windows.Forms.Label
        Me._ctlLabel_642 = New System.Windows.Forms.Label
        Me._ctlLabel_643 = New System.Windows.Forms.Label
        Me._ctlLabel_644 = New System.Windows.Forms.Label
        Me._ctlLabel_645 = New System.Windows.Forms.Label
        Me._ctlLabel_646 = New System.Windows.Forms.Label
        Me._ctlLabel_647 = New System.Windows.Forms.Label
        Me._ctlLabel_648 = New System.Windows.Forms.Label
        Me._ctlLabel_649 = New System.Windows.Forms.Label
        Me._ctlLabel_650 = New System.Windows.Forms.Label
        Me._ctlLabel_651 = New System.Windows.Forms.Label
        Me._ctlLabel_652 = New System.Windows.Forms.Label
        Me._ctlLabel_653 = New System.Windows.Forms.Label
        Me._ctlLabel_654 = New System.Windows.Forms.Label
        Me._ctlLabel_655 = New System.Windows.Forms.Label
        Me._ctlLabel_656 = New System.Windows.Forms.Label
        Me._ctlLabel_657 = New System.Windows.Forms.Label
        Me._ctlLabel_658 = New System.Windows.Forms.Label
        Me._ctlLabel_659 = New System.Windows.Forms.Label
        Me._ctlLabel_660 = New System.Windows.Forms.Label
        Me._ctlLabel_661 = New System.Windows.Forms.Label
        Me._ctlLabel_662 = New System.Windows.Forms.Label
        Me._ctlLabel_663 = New System.Windows.Forms.Label
        Me._ctlLabel_664 = New System.Windows.Forms.Label
        Me._ctlLabel_665 = New System.Windows.Forms.Label
        Me._ctlLabel_666 = New System.Windows.Forms.Label
        Me._ctlLabel_667 = New System.Windows.Forms.Label
        Me._ctlLabel_668 = New System.Windows.Forms.Label
        Me._ctlLabel_669 = New System.Windows.Forms.Label
        Me._ctlLabel_670 = New System.Windows.Forms.Label
        Me._ctlLabel_671 = New System.Windows.Forms.Label
        Me._ctlLabel_672 = New System.Windows.Forms.Label
        Me._ctlLabel_673 = New System.Windows.Forms.Label
        Me._ctlLabel_674 = New System.Windows.Forms.Label
        Me._ctlLabel_675 = New System.Windows.Forms.Label
        Me._ctlLabel_676 = New System.Windows.Forms.Label
        Me._ctlLabel_677 = New System.Windows.Forms.Label
        Me._ctlLabel_678 = New System.Windows.Forms.Label
        Me._ctlLabel_679 = New System.Windows.Forms.Label
        Me._ctlLabel_680 = New System.Windows.Forms.Label
        Me._ctlLabel_681 = New System.Windows.Forms.Label
        Me._ctlLabel_682 = New System.Windows.Forms.Label
        Me._ctlLabel_683 = New System.Windows.Forms.Label
        Me._ctlLabel_684 = New System.Windows.Forms.Label
        Me._ctlLabel_685 = New System.Windows.Forms.Label
        Me._ctlLabel_686 = New System.Windows.Forms.Label
        Me._ctlLabel_687 = New System.Windows.Forms.Label
        Me._ctlLabel_688 = New System.Windows.Forms.Label
        Me._ctlLabel_689 = New System.Windows.Forms.Label
        Me._ctlLabel_690 = New System.Windows.Forms.Label
        Me._ctlLabel_691 = New System.Windows.Forms.Label
        Me._ctlLabel_692 = New System.Windows.Forms.Label
        Me._ctlLabel_693 = New System.Windows.Forms.Label
        Me._ctlLabel_694 = New System.Windows.Forms.Label
        Me._ctlLabel_695 = New System.Windows.Forms.Label
        Me._ctlLabel_696 = New System.Windows.Forms.Label
        Me._ctlLabel_697 = New System.Windows.Forms.Label
        Me._ctlLabel_698 = New System.Windows.Forms.Label
        Me._ctlLabel_699 = New System.Windows.Forms.Label
        Me._ctlLabel_700 = New System.Windows.Forms.Label
        Me._ctlLabel_701 = New System.Windows.Forms.Label
        Me._ctlLabel_702 = New System.Windows.Forms.Label
        Me._ctlLabel_703 = New System.Windows.Forms.Label
        Me._ctlLabel_704 = New System.Windows.Forms.Label
        Me._ctlLabel_705 = New System.Windows.Forms.Label
        Me._ctlLabel_706 = New System.Windows.Forms.Label
        Me._ctlLabel_707 = New System.Windows.Forms.Label
        Me._ctlLabel_708 = New System.Windows.Forms.Label
        Me._ctlLabel_709 = New System.Windows.Forms.Label
        Me._ctlLabel_710 = New System.Windows.Forms.Label
        Me._ctlLabel_711 = New System.Windows.Forms.Label
        Me._ctlLabel_712 = New System.Windows.Forms.Label
        Me._ctlLabel_713 = New System.Windows.Forms.Label
        Me._ctlLabel_714 = New System.Windows.Forms.Label
        Me._ctlLabel_715 = New System.Windows.Forms.Label
        Me._ctlLabel_716 = New System.Windows.Forms.Label
        Me._ctlLabel_717 = New System.Windows.Forms.Label
        Me._ctlLabel_718 = New System.Windows.Forms.Label
        Me._ctlLabel_719 = New System.Windows.Forms.Label
        Me._ctlLabel_720 = New System.Windows.Forms.Label
        Me._ctlLabel_721 = New System.Windows.Forms.Label
        Me._ctlLabel_722 = New System.Windows.Forms.Label
        Me._ctlLabel_723 = New System.Windows.Forms.Label
        Me._ctlLabel_724 = New System.Windows.Forms.Label
        Me._ctlLabel_725 = New System.Windows.Forms.Label
        Me._ctlLabel_726 = New System.Windows.Forms.Label
        Me._ctlLabel_727 = New System.Windows.Forms.Label
        Me._ctlLabel_728 = New System.Windows.Forms.Label
        Me._ctlLabel_729 = New System.Windows.Forms.Label
        Me._ctlLabel_730 = New System.Windows.Forms.Label
        Me._ctlLabel_731 = New System.Windows.Forms.Label
        Me._ctlLabel_732 = New System.Windows.Forms.Label
        Me._ctlLabel_733 = New System.Windows.Forms.Label
        Me._ctlLabel_734 = New System.Windows.Forms.Label
        Me._ctlLabel_735 = New System.Windows.Forms.Label
        Me._ctlLabel_736 = New System.Windows.Forms.Label
        Me._ctlLabel_737 = New System.Windows.Forms.Label
        Me._ctlLabel_738 = New System.Windows.Forms.Label
        Me._ctlLabel_739 = New System.Windows.Forms.Label
        Me._ctlLabel_740 = New System.Windows.Forms.Label
        Me._ctlLabel_741 = New System.Windows.Forms.Label
        Me._ctlLabel_742 = New System.Windows.Forms.Label
        Me._ctlLabel_743 = New System.Windows.Forms.Label
        Me._ctlLabel_744 = New System.Windows.Forms.Label
        Me._ctlLabel_745 = New System.Windows.Forms.Label
        Me._ctlLabel_746 = New System.Windows.Forms.Label
        Me._ctlLabel_747 = New System.Windows.Forms.Label
        Me._ctlLabel_748 = New System.Windows.Forms.Label
        Me._ctlLabel_749 = New System.Windows.Forms.Label
        Me._ctlLabel_750 = New System.Windows.Forms.Label
        Me._ctlLabel_751 = New System.Windows.Forms.Label
        Me._ctlLabel_752 = New System.Windows.Forms.Label
        Me._ctlLabel_753 = New System.Windows.Forms.Label
        Me._ctlLabel_754 = New System.Windows.Forms.Label
        Me._ctlLabel_755 = New System.Windows.Forms.Label
        Me._ctlLabel_756 = New System.Windows.Forms.Label
        Me._ctlLabel_757 = New System.Windows.Forms.Label
        Me._ctlLabel_758 = New System.Windows.Forms.Label
        Me._ctlLabel_759 = New System.Windows.Forms.Label
        Me._ctlLabel_760 = New System.Windows.Forms.Label
        Me._ctlLabel_761 = New System.Windows.Forms.Label
        Me._ctlLabel_762 = New System.Windows.Forms.Label
        Me._ctlLabel_763 = New System.Windows.Forms.Label
        Me._ctlLabel_764 = New System.Windows.Forms.Label
        Me._ctlLabel_765 = New System.Windows.Forms.Label
        Me._ctlLabel_766 = New System.Windows.Forms.Label
        Me._ctlLabel_767 = New System.Windows.Forms.Label
        Me._ctlLabel_768 = New System.Windows.Forms.Label
        Me._ctlLabel_769 = New System.Windows.Forms.Label
        Me._ctlLabel_770 = New System.Windows.Forms.Label
        Me._ctlLabel_771 = New System.Windows.Forms.Label
        Me._ctlLabel_772 = New System.Windows.Forms.Label
        Me._ctlLabel_773 = New System.Windows.Forms.Label
        Me._ctlLabel_774 = New System.Windows.Forms.Label
        Me._ctlLabel_775 = New System.Windows.Forms.Label
        Me._ctlLabel_776 = New System.Windows.Forms.Label
        Me._ctlLabel_777 = New System.Windows.Forms.Label
        Me._ctlLabel_778 = New System.Windows.Forms.Label
        Me._ctlLabel_779 = New System.Windows.Forms.Label
        Me._ctlLabel_780 = New System.Windows.Forms.Label
        Me._ctlLabel_781 = New System.Windows.Forms.Label
        Me._ctlLabel_782 = New System.Windows.Forms.Label
        Me._ctlLabel_783 = New System.Windows.Forms.Label
        Me._ctlLabel_784 = New System.Windows.Forms.Label
        Me._ctlLabel_785 = New System.Windows.Forms.Label
        Me._ctlLabel_786 = New System.Windows.Forms.Label
        Me._ctlLabel_787 = New System.Windows.Forms.Label
        Me._ctlLabel_788 = New System.Windows.Forms.Label
        Me._ctlLabel_789 = New System.Windows.Forms.Label
        Me._ctlLabel_790 = New System.Windows.Forms.Label
        Me._ctlLabel_791 = New System.Windows.Forms.Label
        Me._ctlLabel_792 = New System.Windows.Forms.Label
        Me._ctlLabel_793 = New System.Windows.Forms.Label
        Me._ctlLabel_794 = New System.Windows.Forms.Label
        Me._ctlLabel_795 = New System.Windows.Forms.Label
        Me._ctlLabel_796 = New System.Windows.Forms.Label
        Me._ctlLabel_797 = New System.Windows.Forms.Label
        Me._ctlLabel_798 = New System.Windows.Forms.Label
        Me._ctlLabel_799 = New System.Windows.Forms.Label
        Me._ctlLabel_800 = New System.Windows.Forms.Label
        Me._ctlLabel_801 = New System.Windows.Forms.Label
        Me._ctlLabel_802 = New System.Windows.Forms.Label
        Me._ctlLabel_803 = New System.Windows.Forms.Label
        Me._ctlLabel_804 = New System.Windows.Forms.Label
        Me._ctlLabel_805 = New System.Windows.Forms.Label
        Me._ctlLabel_806 = New System.Windows.Forms.Label
        Me._ctlLabel_807 = New System.Windows.Forms.Label
        Me._ctlLabel_808 = New System.Windows.Forms.Label
        Me._ctlLabel_809 = New System.Windows.Forms.Label
        Me._ctlLabel_810 = New System.Windows.Forms.Label
        Me._ctlLabel_811 = New System.Windows.Forms.Label
        Me._ctlLabel_812 = New System.Windows.Forms.Label
        Me._ctlLabel_813 = New System.Windows.Forms.Label
        Me._ctlLabel_814 = New System.Windows.Forms.Label
        Me._ctlLabel_815 = New System.Windows.Forms.Label
        Me._ctlLabel_831 = New System.Windows.Forms.Label
        Me._ctlLabel_856 = New System.Windows.Forms.Label
        Me._ctlLabel_881 = New System.Windows.Forms.Label
        Me._ctlLabel_906 = New System.Windows.Forms.Label
        Me._ctlLabel_930 = New System.Windows.Forms.Label
        Me._ctlLabel_931 = New System.Windows.Forms.Label
        Me._ctlLabel_932 = New System.Windows.Forms.Label
        Me._ctlLabel_933 = New System.Windows.Forms.Label
        Me._ctlLabel_934 = New System.Windows.Forms.Label
        Me._ctlLabel_935 = New System.Windows.Forms.Label
        Me._ctlLabel_936 = New System.Windows.Forms.Label
        Me._ctlLabel_937 = New System.Windows.Forms.Label
        Me._ctlLabel_938 = New System.Windows.Forms.Label
        Me._ctlLabel_939 = New System.Windows.Forms.Label
        Me._ctlLabel_940 = New System.Windows.Forms.Label
        Me._ctlLabel_941 = New System.Windows.Forms.Label
        Me._ctlLabel_942 = New System.Windows.Forms.Label
        Me._ctlLabel_943 = New System.Windows.Forms.Label
        Me._ctlLabel_944 = New System.Windows.Forms.Label
        Me._ctlLabel_945 = New System.Windows.Forms.Label
        Me._ctlLabel_946 = New System.Windows.Forms.Label
        Me._ctlLabel_947 = New System.Windows.Forms.Label
        Me._ctlLabel_948 = New System.Windows.Forms.Label
        Me._ctlLabel_949 = New System.Windows.Forms.Label
        Me._ctlLabel_950 = New System.Windows.Forms.Label
        Me._ctlLabel_951 = New System.Windows.Forms.Label
        Me._ctlLabel_952 = New System.Windows.Forms.Label
        Me._ctlLabel_953 = New System.Windows.Forms.Label
        Me._ctlLabel_954 = New System.Windows.Forms.Label
        Me._ctlLabel_955 = New System.Windows.Forms.Label
        Me._ctlLabel_956 = New System.Windows.Forms.Label
        Me._ctlLabel_957 = New System.Windows.Forms.Label
        Me._ctlLabel_958 = New System.Windows.Forms.Label
        Me._ctlLabel_959 = New System.Windows.Forms.Label
        Me._ctlLabel_960 = New System.Windows.Forms.Label
        Me._ctlLabel_961 = New System.Windows.Forms.Label
        Me._ctlLabel_962 = New System.Windows.Forms.Label
        Me._ctlLabel_963 = New System.Windows.Forms.Label
        Me._ctlLabel_964 = New System.Windows.Forms.Label
        Me._ctlLabel_965 = New System.Windows.Forms.Label
        Me._ctlLabel_966 = New System.Windows.Forms.Label
        Me._ctlLabel_967 = New System.Windows.Forms.Label
        Me._ctlLabel_968 = New System.Windows.Forms.Label
        Me._ctlLabel_969 = New System.Windows.Forms.Label
        Me._ctlLabel_970 = New System.Windows.Forms.Label
        Me._ctlLabel_971 = New System.Windows.Forms.Label
        Me._ctlLabel_972 = New System.Windows.Forms.Label
        Me._ctlLabel_973 = New System.Windows.Forms.Label
        Me._ctlLabel_974 = New System.Windows.Forms.Label
        Me._ctlLabel_975 = New System.Windows.Forms.Label
        Me._ctlLabel_976 = New System.Windows.Forms.Label
        Me._ctlLabel_977 = New System.Windows.Forms.Label
        Me._ctlLabel_978 = New System.Windows.Forms.Label
        Me._ctlLabel_979 = New System.Windows.Forms.Label
        Me._ctlLabel_980 = New System.Windows.Forms.Label
        Me._ctlLabel_981 = New System.Windows.Forms.Label
        Me._ctlLabel_982 = New System.Windows.Forms.Label
        Me._ctlLabel_983 = New System.Windows.Forms.Label
        Me._ctlLabel_984 = New System.Windows.Forms.Label
        Me._ctlLabel_985 = New System.Windows.Forms.Label
        Me._ctlLabel_986 = New System.Windows.Forms.Label
        Me._ctlLabel_987 = New System.Windows.Forms.Label
        Me._ctlLabel_988 = New System.Windows.Forms.Label
        Me._ctlLabel_989 = New System.Windows.Forms.Label
        Me._ctlLabel_990 = New System.Windows.Forms.Label
        Me._ctlLabel_991 = New System.Windows.Forms.Label
        Me._ctlLabel_992 = New System.Windows.Forms.Label
        Me._ctlLabel_993 = New System.Windows.Forms.Label
        Me._ctlLabel_994 = New System.Windows.Forms.Label
        Me._ctlLabel_995 = New System.Windows.Forms.Label
        Me._ctlLabel_996 = New System.Windows.Forms.Label
        Me._ctlLabel_997 = New System.Windows.Forms.Label
        Me._ctlLabel_998 = New System.Windows.Forms.Label
        Me._ctlLabel_999 = New System.Windows.Forms.Label
        Me._ctlLabel_1000 = New System.Windows.Forms.Label
        Me._ctlLabel_1001 = New System.Windows.Forms.Label
        Me._ctlLabel_1002 = New System.Windows.Forms.Label
        Me._ctlLabel_1003 = New System.Windows.Forms.Label
        Me._ctlLabel_1004 = New System.Windows.Forms.Label
        Me._ctlLabel_1005 = New System.Windows.Forms.Label
        Me._ctlLabel_1006 = New System.Windows.Forms.Label
        Me._ctlLabel_1007 = New System.Windows.Forms.Label
        Me._ctlLabel_1008 = New System.Windows.Forms.Label
        Me._ctlLabel_1009 = New System.Windows.Forms.Label
        Me._ctlLabel_1010 = New System.Windows.Forms.Label
        Me._ctlLabel_1011 = New System.Windows.Forms.Label
        Me._ctlLabel_1012 = New System.Windows.Forms.Label
        Me._ctlLabel_1013 = New System.Windows.Forms.Label
        Me._ctlLabel_1014 = New System.Windows.Forms.Label
        Me._ctlLabel_1015 = New System.Windows.Forms.Label
        Me._ctlLabel_1016 = New System.Windows.Forms.Label
        Me._ctlLabel_1017 = New System.Windows.Forms.Label
        Me._ctlLabel_1018 = New System.Windows.Forms.Label
        Me._ctlLabel_1019 = New System.Windows.Forms.Label
        Me._ctlLabel_1020 = New System.Windows.Forms.Label
        Me._ctlLabel_1021 = New System.Windows.Forms.Label
        Me._ctlLabel_1022 = New System.Windows.Forms.Label
        Me._ctlLabel_1023 = New System.Windows.Forms.Label
        Me._ctlLabel_1024 = New System.Windows.Forms.Label
        Me._ctlLabel_1025 = New System.Windows.Forms.Label
        Me._ctlLabel_1026 = New System.Windows.Forms.Label
        Me._ctlLabel_1027 = New System.Windows.Forms.Label
        Me._ctlLabel_1028 = New System.Windows.Forms.Label
        Me._ctlLabel_1029 = New System.Windows.Forms.Label
        Me._ctlLabel_1030 = New System.Windows.Forms.Label
        Me._ctlLabel_1031 = New System.Windows.Forms.Label
        Me._ctlLabel_1032 = New System.Windows.Forms.Label
        Me._ctlLabel_1033 = New System.Windows.Forms.Label
        Me._ctlLabel_1034 = New System.Windows.Forms.Label
        Me._ctlLabel_1035 = New System.Windows.Forms.Label
        Me._ctlLabel_1036 = New System.Windows.Forms.Label
        Me._ctlLabel_1037 = New System.Windows.Forms.Label
        Me._ctlLabel_1038 = New System.Windows.Forms.Label
        Me._ctlLabel_1039 = New System.Windows.Forms.Label
        Me._ctlLabel_1040 = New System.Windows.Forms.Label
        Me._ctlLabel_1041 = New System.Windows.Forms.Label
        Me._ctlLabel_1042 = New System.Windows.Forms.Label
        Me._ctlLabel_1043 = New System.Windows.Forms.Label
        Me._ctlLabel_1044 = New System.Windows.Forms.Label
        Me._ctlLabel_1045 = New System.Windows.Forms.Label
        Me._ctlLabel_1046 = New System.Windows.Forms.Label
        Me._ctlLabel_1047 = New System.Windows.Forms.Label
        Me._ctlLabel_1048 = New System.Windows.Forms.Label
        Me._ctlLabel_1049 = New System.Windows.Forms.Label
        Me._ctlLabel_1050 = New System.Windows.Forms.Label
        Me._ctlLabel_1051 = New System.Windows.Forms.Label
        Me._ctlLabel_1052 = New System.Windows.Forms.Label
        Me._ctlLabel_1053 = New System.Windows.Forms.Label
        Me._ctlLabel_1054 = New System.Windows.Forms.Label
        Me._ctlLabel_1055 = New System.Windows.Forms.Label
        Me._ctlLabel_1056 = New System.Windows.Forms.Label
        Me._ctlLabel_1057 = New System.Windows.Forms.Label
        Me._ctlLabel_1058 = New System.Windows.Forms.Label
        Me._ctlLabel_1059 = New System.Windows.Forms.Label
        Me._ctlLabel_1060 = New System.Windows.Forms.Label
        Me._ctlLabel_1061 = New System.Windows.Forms.Label
        Me._ctlLabel_1062 = New System.Windows.Forms.Label
        Me._ctlLabel_1063 = New System.Windows.Forms.Label
        Me._ctlLabel_1064 = New System.Windows.Forms.Label
        Me._ctlLabel_1065 = New System.Windows.Forms.Label
        Me._ctlLabel_1066 = New System.Windows.Forms.Label
        Me._ctlLabel_1067 = New System.Windows.Forms.Label
        Me._ctlLabel_1068 = New System.Windows.Forms.Label
        Me._ctlLabel_1069 = New System.Windows.Forms.Label
        Me._ctlLabel_1070 = New System.Windows.Forms.Label
        Me._ctlLabel_1071 = New System.Windows.Forms.Label
        Me._ctlLabel_1072 = New System.Windows.Forms.Label
        Me._ctlLabel_1073 = New System.Windows.Forms.Label
        Me._ctlLabel_1074 = New System.Windows.Forms.Label
        Me._ctlLabel_1075 = New System.Windows.Forms.Label
        Me._ctlLabel_1076 = New System.Windows.Forms.Label
        Me._ctlLabel_1077 = New System.Windows.Forms.Label
        Me._ctlLabel_1078 = New System.Windows.Forms.Label
        Me._ctlLabel_1079 = New System.Windows.Forms.Label
        Me._ctlLabel_1080 = New System.Windows.Forms.Label
        Me._ctlLabel_1081 = New System.Windows.Forms.Label
        Me._ctlLabel_1082 = New System.Windows.Forms.Label
        Me._ctlLabel_1083 = New System.Windows.Forms.Label
        Me._ctlLabel_1084 = New System.Windows.Forms.Label
        Me._ctlLabel_1085 = New System.Windows.Forms.Label
        Me._ctlLabel_1086 = New System.Windows.Forms.Label
        Me._ctlLabel_1087 = New System.Windows.Forms.Label
        Me._ctlLabel_1088 = New System.Windows.Forms.Label
        Me._ctlLabel_1089 = New System.Windows.Forms.Label
        Me._ctlLabel_1090 = New System.Windows.Forms.Label
        Me._ctlLabel_1091 = New System.Windows.Forms.Label
        Me._ctlLabel_1092 = New System.Windows.Forms.Label
        Me._ctlLabel_1093 = New System.Windows.Forms.Label
        Me._ctlLabel_1094 = New System.Windows.Forms.Label
        Me._ctlLabel_1095 = New System.Windows.Forms.Label
        Me._ctlLabel_1096 = New System.Windows.Forms.Label
        Me._ctlLabel_1097 = New System.Windows.Forms.Label
        Me._ctlLabel_1098 = New System.Windows.Forms.Label
        Me._ctlLabel_1099 = New System.Windows.Forms.Label
        Me._ctlLabel_1100 = New System.Windows.Forms.Label
        Me._ctlLabel_1101 = New System.Windows.Forms.Label
        Me._ctlLabel_1102 = New System.Windows.Forms.Label
        Me._ctlLabel_1103 = New System.Windows.Forms.Label
        Me._ctlLabel_1104 = New System.Windows.Forms.Label
        Me._ctlLabel_1105 = New System.Windows.Forms.Label
        Me._ctlLabel_1106 = New System.Windows.Forms.Label
        Me._ctlLabel_1107 = New System.Windows.Forms.Label
        Me._ctlLabel_1108 = New System.Windows.Forms.Label
        Me._ctlLabel_1109 = New System.Windows.Forms.Label
        Me._ctlLabel_1110 = New System.Windows.Forms.Label
        Me._ctlLabel_1111 = New System.Windows.Forms.Label
        Me._ctlLabel_1112 = New System.Windows.Forms.Label
        Me._ctlLabel_1113 = New System.Windows.Forms.Label
        Me._ctlLabel_1114 = New System.Windows.Forms.Label
        Me._ctlLabel_1115 = New System.Windows.Forms.Label
        Me._ctlLabel_1116 = New System.Windows.Forms.Label
        Me._ctlLabel_1117 = New System.Windows.Forms.Label
        Me._ctlLabel_1118 = New System.Windows.Forms.Label
        Me._ctlLabel_1119 = New System.Windows.Forms.Label
        Me._ctlLabel_1120 = New System.Windows.Forms.Label
        Me._ctlLabel_1121 = New System.Windows.Forms.Label
        Me._ctlLabel_1122 = New System.Windows.Forms.Label
        Me._ctlLabel_1123 = New System.Windows.Forms.Label
        Me._ctlLabel_1124 = New System.Windows.Forms.Label
        Me._ctlLabel_1125 = New System.Windows.Forms.Label
        Me._ctlLabel_1126 = New System.Windows.Forms.Label
        Me.Check = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.TextBox = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.ctlLabel = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.ctlLine = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
        Me.mnuSaveAs = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuP1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuP2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        CType(Me.Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctlLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctlLine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainMenu1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        '_TextBox_35
        '
        Me._TextBox_35.AcceptsReturn = True
        Me._TextBox_35.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_35.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_35.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_35, CType(35, Short))
        Me._TextBox_35.Location = New System.Drawing.Point(101, 365)
        Me._TextBox_35.MaxLength = 0
        Me._TextBox_35.Name = "_TextBox_35"
        Me._TextBox_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_35.Size = New System.Drawing.Size(79, 13)
        Me._TextBox_35.TabIndex = 1265
        '
        '_TextBox_34
        '
        Me._TextBox_34.AcceptsReturn = True
        Me._TextBox_34.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_34.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_34.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_34, CType(34, Short))
        Me._TextBox_34.Location = New System.Drawing.Point(101, 349)
        Me._TextBox_34.MaxLength = 0
        Me._TextBox_34.Name = "_TextBox_34"
        Me._TextBox_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_34.Size = New System.Drawing.Size(79, 13)
        Me._TextBox_34.TabIndex = 1264
        '
        '_TextBox_36
        '
        Me._TextBox_36.AcceptsReturn = True
        Me._TextBox_36.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_36.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_36.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_36, CType(36, Short))
        Me._TextBox_36.Location = New System.Drawing.Point(101, 333)
        Me._TextBox_36.MaxLength = 0
        Me._TextBox_36.Name = "_TextBox_36"
        Me._TextBox_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_36.Size = New System.Drawing.Size(79, 13)
        Me._TextBox_36.TabIndex = 1263
        '
        '_Check_1
        '
        Me._Check_1.BackColor = System.Drawing.Color.White
        Me._Check_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_1.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_1, CType(1, Short))
        Me._Check_1.Location = New System.Drawing.Point(310, 3)
        Me._Check_1.Name = "_Check_1"
        Me._Check_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_1.Size = New System.Drawing.Size(13, 13)
        Me._Check_1.TabIndex = 133
        Me._Check_1.UseVisualStyleBackColor = False
        Me._Check_1.Visible = False
        '
        '_Check_2
        '
        Me._Check_2.BackColor = System.Drawing.Color.White
        Me._Check_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_2.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_2, CType(2, Short))
        Me._Check_2.Location = New System.Drawing.Point(64, 258)
        Me._Check_2.Name = "_Check_2"
        Me._Check_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_2.Size = New System.Drawing.Size(13, 13)
        Me._Check_2.TabIndex = 446
        Me._Check_2.UseVisualStyleBackColor = False
        Me._Check_2.Visible = False
        '
        '_Check_3
        '
        Me._Check_3.BackColor = System.Drawing.Color.White
        Me._Check_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_3.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_3, CType(3, Short))
        Me._Check_3.Location = New System.Drawing.Point(252, -27)
        Me._Check_3.Name = "_Check_3"
        Me._Check_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_3.Size = New System.Drawing.Size(13, 13)
        Me._Check_3.TabIndex = 547
        Me._Check_3.UseVisualStyleBackColor = False
        Me._Check_3.Visible = False
        '
        '_Check_4
        '
        Me._Check_4.BackColor = System.Drawing.Color.White
        Me._Check_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_4.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_4, CType(4, Short))
        Me._Check_4.Location = New System.Drawing.Point(358, 40)
        Me._Check_4.Name = "_Check_4"
        Me._Check_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_4.Size = New System.Drawing.Size(13, 13)
        Me._Check_4.TabIndex = 1019
        Me._Check_4.UseVisualStyleBackColor = False
        '
        '_Check_5
        '
        Me._Check_5.BackColor = System.Drawing.Color.White
        Me._Check_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_5.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_5, CType(5, Short))
        Me._Check_5.Location = New System.Drawing.Point(375, 40)
        Me._Check_5.Name = "_Check_5"
        Me._Check_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_5.Size = New System.Drawing.Size(13, 13)
        Me._Check_5.TabIndex = 1020
        Me._Check_5.UseVisualStyleBackColor = False
        '
        '_Check_6
        '
        Me._Check_6.BackColor = System.Drawing.Color.White
        Me._Check_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_6.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_6, CType(6, Short))
        Me._Check_6.Location = New System.Drawing.Point(358, 56)
        Me._Check_6.Name = "_Check_6"
        Me._Check_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_6.Size = New System.Drawing.Size(13, 13)
        Me._Check_6.TabIndex = 1021
        Me._Check_6.UseVisualStyleBackColor = False
        '
        '_Check_7
        '
        Me._Check_7.BackColor = System.Drawing.Color.White
        Me._Check_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_7.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_7, CType(7, Short))
        Me._Check_7.Location = New System.Drawing.Point(375, 56)
        Me._Check_7.Name = "_Check_7"
        Me._Check_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_7.Size = New System.Drawing.Size(13, 13)
        Me._Check_7.TabIndex = 1022
        Me._Check_7.UseVisualStyleBackColor = False
        '
        '_Check_8
        '
        Me._Check_8.BackColor = System.Drawing.Color.White
        Me._Check_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_8.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_8, CType(8, Short))
        Me._Check_8.Location = New System.Drawing.Point(728, 56)
        Me._Check_8.Name = "_Check_8"
        Me._Check_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_8.Size = New System.Drawing.Size(13, 13)
        Me._Check_8.TabIndex = 1023
        Me._Check_8.UseVisualStyleBackColor = False
        '
        '_Check_9
        '
        Me._Check_9.BackColor = System.Drawing.Color.White
        Me._Check_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_9.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_9, CType(9, Short))
        Me._Check_9.Location = New System.Drawing.Point(750, 56)
        Me._Check_9.Name = "_Check_9"
        Me._Check_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_9.Size = New System.Drawing.Size(13, 13)
        Me._Check_9.TabIndex = 1024
        Me._Check_9.UseVisualStyleBackColor = False
        '
        '_Check_10
        '
        Me._Check_10.BackColor = System.Drawing.Color.White
        Me._Check_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_10.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_10, CType(10, Short))
        Me._Check_10.Location = New System.Drawing.Point(358, 73)
        Me._Check_10.Name = "_Check_10"
        Me._Check_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_10.Size = New System.Drawing.Size(13, 13)
        Me._Check_10.TabIndex = 1025
        Me._Check_10.UseVisualStyleBackColor = False
        '
        '_Check_11
        '
        Me._Check_11.BackColor = System.Drawing.Color.White
        Me._Check_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_11.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_11, CType(11, Short))
        Me._Check_11.Location = New System.Drawing.Point(375, 73)
        Me._Check_11.Name = "_Check_11"
        Me._Check_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_11.Size = New System.Drawing.Size(13, 13)
        Me._Check_11.TabIndex = 1026
        Me._Check_11.UseVisualStyleBackColor = False
        '
        '_Check_12
        '
        Me._Check_12.BackColor = System.Drawing.Color.White
        Me._Check_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_12.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_12, CType(12, Short))
        Me._Check_12.Location = New System.Drawing.Point(358, 88)
        Me._Check_12.Name = "_Check_12"
        Me._Check_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_12.Size = New System.Drawing.Size(13, 13)
        Me._Check_12.TabIndex = 1027
        Me._Check_12.UseVisualStyleBackColor = False
        '
        '_Check_13
        '
        Me._Check_13.BackColor = System.Drawing.Color.White
        Me._Check_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_13.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_13, CType(13, Short))
        Me._Check_13.Location = New System.Drawing.Point(375, 88)
        Me._Check_13.Name = "_Check_13"
        Me._Check_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_13.Size = New System.Drawing.Size(13, 13)
        Me._Check_13.TabIndex = 1028
        Me._Check_13.UseVisualStyleBackColor = False
        '
        '_Check_14
        '
        Me._Check_14.BackColor = System.Drawing.Color.White
        Me._Check_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_14.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_14, CType(14, Short))
        Me._Check_14.Location = New System.Drawing.Point(728, 90)
        Me._Check_14.Name = "_Check_14"
        Me._Check_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_14.Size = New System.Drawing.Size(13, 13)
        Me._Check_14.TabIndex = 1029
        Me._Check_14.UseVisualStyleBackColor = False
        '
        '_Check_15
        '
        Me._Check_15.BackColor = System.Drawing.Color.White
        Me._Check_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_15.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_15, CType(15, Short))
        Me._Check_15.Location = New System.Drawing.Point(750, 90)
        Me._Check_15.Name = "_Check_15"
        Me._Check_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_15.Size = New System.Drawing.Size(13, 13)
        Me._Check_15.TabIndex = 1030
        Me._Check_15.UseVisualStyleBackColor = False
        '
        '_Check_16
        '
        Me._Check_16.BackColor = System.Drawing.Color.White
        Me._Check_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_16.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_16, CType(16, Short))
        Me._Check_16.Location = New System.Drawing.Point(358, 104)
        Me._Check_16.Name = "_Check_16"
        Me._Check_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_16.Size = New System.Drawing.Size(13, 13)
        Me._Check_16.TabIndex = 1031
        Me._Check_16.UseVisualStyleBackColor = False
        '
        '_Check_17
        '
        Me._Check_17.BackColor = System.Drawing.Color.White
        Me._Check_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_17.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_17, CType(17, Short))
        Me._Check_17.Location = New System.Drawing.Point(375, 104)
        Me._Check_17.Name = "_Check_17"
        Me._Check_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_17.Size = New System.Drawing.Size(13, 13)
        Me._Check_17.TabIndex = 1032
        Me._Check_17.UseVisualStyleBackColor = False
        '
        '_Check_18
        '
        Me._Check_18.BackColor = System.Drawing.Color.White
        Me._Check_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_18.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_18, CType(18, Short))
        Me._Check_18.Location = New System.Drawing.Point(728, 105)
        Me._Check_18.Name = "_Check_18"
        Me._Check_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_18.Size = New System.Drawing.Size(13, 13)
        Me._Check_18.TabIndex = 1033
        Me._Check_18.UseVisualStyleBackColor = False
        '
        '_Check_19
        '
        Me._Check_19.BackColor = System.Drawing.Color.White
        Me._Check_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_19.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_19, CType(19, Short))
        Me._Check_19.Location = New System.Drawing.Point(750, 105)
        Me._Check_19.Name = "_Check_19"
        Me._Check_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_19.Size = New System.Drawing.Size(13, 13)
        Me._Check_19.TabIndex = 1034
        Me._Check_19.UseVisualStyleBackColor = False
        '
        '_Check_20
        '
        Me._Check_20.BackColor = System.Drawing.Color.White
        Me._Check_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_20.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_20, CType(20, Short))
        Me._Check_20.Location = New System.Drawing.Point(358, 121)
        Me._Check_20.Name = "_Check_20"
        Me._Check_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_20.Size = New System.Drawing.Size(13, 13)
        Me._Check_20.TabIndex = 1035
        Me._Check_20.UseVisualStyleBackColor = False
        '
        '_Check_21
        '
        Me._Check_21.BackColor = System.Drawing.Color.White
        Me._Check_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_21.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_21, CType(21, Short))
        Me._Check_21.Location = New System.Drawing.Point(375, 121)
        Me._Check_21.Name = "_Check_21"
        Me._Check_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_21.Size = New System.Drawing.Size(13, 13)
        Me._Check_21.TabIndex = 1036
        Me._Check_21.UseVisualStyleBackColor = False
        '
        '_Check_22
        '
        Me._Check_22.BackColor = System.Drawing.Color.White
        Me._Check_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_22.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_22, CType(22, Short))
        Me._Check_22.Location = New System.Drawing.Point(728, 121)
        Me._Check_22.Name = "_Check_22"
        Me._Check_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_22.Size = New System.Drawing.Size(13, 13)
        Me._Check_22.TabIndex = 1037
        Me._Check_22.UseVisualStyleBackColor = False
        '
        '_Check_23
        '
        Me._Check_23.BackColor = System.Drawing.Color.White
        Me._Check_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_23.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_23, CType(23, Short))
        Me._Check_23.Location = New System.Drawing.Point(750, 121)
        Me._Check_23.Name = "_Check_23"
        Me._Check_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_23.Size = New System.Drawing.Size(13, 13)
        Me._Check_23.TabIndex = 1038
        Me._Check_23.UseVisualStyleBackColor = False
        '
        '_Check_24
        '
        Me._Check_24.BackColor = System.Drawing.Color.White
        Me._Check_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_24.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_24, CType(24, Short))
        Me._Check_24.Location = New System.Drawing.Point(728, 137)
        Me._Check_24.Name = "_Check_24"
        Me._Check_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_24.Size = New System.Drawing.Size(13, 13)
        Me._Check_24.TabIndex = 1039
        Me._Check_24.UseVisualStyleBackColor = False
        '
        '_Check_25
        '
        Me._Check_25.BackColor = System.Drawing.Color.White
        Me._Check_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_25.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_25, CType(25, Short))
        Me._Check_25.Location = New System.Drawing.Point(750, 137)
        Me._Check_25.Name = "_Check_25"
        Me._Check_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_25.Size = New System.Drawing.Size(13, 13)
        Me._Check_25.TabIndex = 1040
        Me._Check_25.UseVisualStyleBackColor = False
        '
        '_Check_26
        '
        Me._Check_26.BackColor = System.Drawing.Color.White
        Me._Check_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_26.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_26, CType(26, Short))
        Me._Check_26.Location = New System.Drawing.Point(358, 145)
        Me._Check_26.Name = "_Check_26"
        Me._Check_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_26.Size = New System.Drawing.Size(13, 13)
        Me._Check_26.TabIndex = 1041
        Me._Check_26.UseVisualStyleBackColor = False
        '
        '_Check_27
        '
        Me._Check_27.BackColor = System.Drawing.Color.White
        Me._Check_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_27.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_27, CType(27, Short))
        Me._Check_27.Location = New System.Drawing.Point(375, 145)
        Me._Check_27.Name = "_Check_27"
        Me._Check_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_27.Size = New System.Drawing.Size(13, 13)
        Me._Check_27.TabIndex = 1042
        Me._Check_27.UseVisualStyleBackColor = False
        '
        '_Check_28
        '
        Me._Check_28.BackColor = System.Drawing.Color.White
        Me._Check_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_28.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_28.ForeColor = System.Drawing.SystemColors.ControlText
    End Sub

#End Region
End Class
