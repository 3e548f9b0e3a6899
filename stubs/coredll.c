/* Stand-in for coredll.dll, the Windows CE system DLL behind Form_DateTime's SetSystemTime.
 * The clock is the handheld's: here the time is printed, and this machine's clock is left alone.
 * Built into the program's output folder as libcoredll.so, where Mono finds it for coredll.dll. */
#include <stdio.h>

/* Eight shorts in the order of Form_DateTime's SYSTEMTIME. */
typedef struct {
    short Year, Month, DayOfWeek, Day, Hour, Minute, Second, Milliseconds;
} SYSTEMTIME;

int SetSystemTime(const SYSTEMTIME *time)
{
    printf("SetSystemTime %04d-%02d-%02d %02d:%02d:%02d UTC\n",
           time->Year, time->Month, time->Day, time->Hour, time->Minute, time->Second);
    fflush(stdout);
    return 1;
}
