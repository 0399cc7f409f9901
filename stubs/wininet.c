/* Stand-in for Windows' wininet.dll: only InternetGetConnectedState, as ModelShare declares it
 * (ByRef Integer flags, ByVal Integer reserved, returns a BOOL). Connected, with the LAN flag,
 * while a network interface other than loopback is up and running. Built into libwininet.so,
 * which Mono finds for "wininet.dll" through LD_LIBRARY_PATH. */
#include <ifaddrs.h>
#include <net/if.h>
#include <stdint.h>

#define INTERNET_CONNECTION_LAN 0x02
#define INTERNET_CONNECTION_OFFLINE 0x20

int32_t InternetGetConnectedState(uint32_t *flags, uint32_t reserved)
{
    struct ifaddrs *all, *one;
    int32_t connected = 0;
    (void)reserved;
    if (getifaddrs(&all) == 0) {
        for (one = all; one; one = one->ifa_next)
            if ((one->ifa_flags & IFF_UP) && (one->ifa_flags & IFF_RUNNING) && !(one->ifa_flags & IFF_LOOPBACK))
                connected = 1;
        freeifaddrs(all);
    }
    if (flags)
        *flags = connected ? INTERNET_CONNECTION_LAN : INTERNET_CONNECTION_OFFLINE;
    return connected;
}
