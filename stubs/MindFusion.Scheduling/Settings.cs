// Stand-in for MindFusion.Scheduling.WinForms' view settings and enums: only the members the designers and code
// of 017 PrilaTec (frmMotDiary) and 031 QualaVel (frmVehicleHandoverDiary, frmVehicleScheduleDelivery) set.
using System;
using System.Collections.Generic;

namespace MindFusion.Scheduling.WinForms
{
    public enum CalendarView { Timetable, Weeks }

    public enum Orientation { Vertical, Horizontal }

    public enum State { False, True }

    public enum DayOfWeekFormat { OneLetter }

    public enum WeekRangeViewStyle { Default }

    [Flags]
    public enum CustomDrawElements
    {
        None = 0,
        // The designer of frmVehicleHandoverDiary sets CustomDraw to 1048576 for the Timetable cells its Draw handler paints.
        Timetable = 1048576
    }

    public class TimetableSettings
    {
        public List<DateTime> Dates { get; } = new List<DateTime>();
        public Orientation Orientation { get; set; }
        public int VisibleColumns { get; set; }
        // Minutes from midnight.
        public int StartTime { get; set; }
        public int EndTime { get; set; } = 1440;
        public TimeSpan CellTime { get; set; } = TimeSpan.FromMinutes(30);
        public int ColumnBandSize { get; set; }
        public string HeaderDateFormat { get; set; } = "d";
        public int MainHeaderSize { get; set; }
        public int MaxAllDayItems { get; set; }
        public State RotateHeaderTexts { get; set; }
        public State RotateTimelineTexts { get; set; }
        public int ScrollStep { get; set; }
        public State ShowAM { get; set; }
        public State ShowCurrentTime { get; set; }
        public State ShowDayHeader { get; set; }
        public TimeSpan SnapInterval { get; set; }
        public State TwelveHourFormat { get; set; }
    }

    public class DaySettings
    {
        public State ShowToday { get; set; }
    }

    public class DayRangeSettings
    {
        public DaySettings DaySettings { get; } = new DaySettings();
        public int NumberOfDays { get; set; }
        public Orientation Orientation { get; set; }
    }

    public class WeekRangeSettings
    {
        public DayOfWeekFormat DayOfWeekFormat { get; set; }
        public WeekRangeViewStyle ViewStyle { get; set; }
    }

    public class PrintOptions
    {
        public bool Landscape { get; set; }
        public bool FitToPage { get; set; }
    }
}
