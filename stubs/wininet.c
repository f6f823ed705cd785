/* Stand-in for the Windows DLL wininet.dll: only InternetGetConnectedState, which reports the local
   connection state as WinINet does, without asking any server. Mono loads it as libwininet.so. */
#include <stddef.h>
#include <ifaddrs.h>
#include <net/if.h>

#define INTERNET_CONNECTION_LAN 0x02

int InternetGetConnectedState(unsigned int *flags, unsigned int reserved)
{
    struct ifaddrs *list, *a;
    int connected = 0;

    (void)reserved;
    if (getifaddrs(&list) == 0) {
        for (a = list; a != NULL; a = a->ifa_next)
            if ((a->ifa_flags & IFF_UP) && (a->ifa_flags & IFF_RUNNING) && !(a->ifa_flags & IFF_LOOPBACK))
                connected = 1;
        freeifaddrs(list);
    }
    *flags = connected ? INTERNET_CONNECTION_LAN : 0;
    return connected;
}
