/* Stand-in for kernel32's SetPriorityClass, which Mono lacks: sets this process's scheduling
   priority from the class (0x100 realtime, 0x20 normal); non-zero when it could. */
#include <sys/resource.h>

int SetPriorityClass(void *process, int priority_class)
{
    return setpriority(PRIO_PROCESS, 0, priority_class == 0x100 ? -20 : 0) == 0;
}
