/* Stand-in for Windows' wininet.dll: only InternetGetConnectedState, which src/Internet.vb calls.
 * Reports a configured LAN connection (flags 0x40 and 0x2, as Windows commonly does) while a network
 * interface other than loopback is up; otherwise returns 0 with no flags. Built into libwininet.so
 * by start.sh. */
#include <ifaddrs.h>
#include <net/if.h>

#define INTERNET_CONNECTION_LAN 0x2
#define INTERNET_CONNECTION_CONFIGURED 0x40

int InternetGetConnectedState(int *lpdwFlags, int dwReserved)
{
    struct ifaddrs *list, *a;
    int up = 0;
    (void)dwReserved;
    if (getifaddrs(&list) == 0) {
        for (a = list; a; a = a->ifa_next)
            if ((a->ifa_flags & IFF_UP) && !(a->ifa_flags & IFF_LOOPBACK))
                up = 1;
        freeifaddrs(list);
    }
    *lpdwFlags = up ? INTERNET_CONNECTION_CONFIGURED | INTERNET_CONNECTION_LAN : 0;
    return up;
}
