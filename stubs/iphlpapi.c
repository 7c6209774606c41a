/*
 * Stand-in for the Windows DLL iphlpapi.dll, of which the MAC Scanner calls only SendARP.
 * Mono loads it as libiphlpapi.so from LD_LIBRARY_PATH. It does the real work on Linux: for an
 * address in a directly connected IPv4 subnet (a route without gateway in /proc/net/route) it
 * prompts the kernel to resolve the address with one empty UDP datagram to port 9, then reads
 * the answer from /proc/net/arp. It sends nothing to any other address.
 */
#include <arpa/inet.h>
#include <netinet/in.h>
#include <stdint.h>
#include <stdio.h>
#include <string.h>
#include <sys/socket.h>
#include <unistd.h>

#define NO_ERROR 0
#define ERROR_BAD_NET_NAME 67

/* True when a route with no gateway and a non-empty mask covers addr (network byte order). */
static int connected(uint32_t addr)
{
    char line[256];
    unsigned int dest, gateway, flags, mask;
    int found = 0;
    FILE *routes = fopen("/proc/net/route", "r");
    if (!routes)
        return 0;
    fgets(line, sizeof line, routes); /* column headings */
    while (!found && fgets(line, sizeof line, routes))
        if (sscanf(line, "%*s %x %x %x %*d %*d %*d %x", &dest, &gateway, &flags, &mask) == 4)
            found = (flags & 1) && gateway == 0 && mask != 0 && (addr & mask) == dest;
    fclose(routes);
    return found;
}

/* Copies the MAC of a complete /proc/net/arp entry for addr into mac; true when found. */
static int arp_entry(uint32_t addr, unsigned char mac[6])
{
    char line[256], ip[64], hw[64], wanted[INET_ADDRSTRLEN];
    unsigned int flags, b[6];
    int found = 0;
    inet_ntop(AF_INET, &addr, wanted, sizeof wanted);
    FILE *arp = fopen("/proc/net/arp", "r");
    if (!arp)
        return 0;
    fgets(line, sizeof line, arp); /* column headings */
    while (!found && fgets(line, sizeof line, arp)) {
        if (sscanf(line, "%63s %*x %x %63s", ip, &flags, hw) != 3)
            continue;
        if (strcmp(ip, wanted) != 0 || !(flags & 2))
            continue;
        if (sscanf(hw, "%x:%x:%x:%x:%x:%x", &b[0], &b[1], &b[2], &b[3], &b[4], &b[5]) == 6) {
            for (int i = 0; i < 6; i++)
                mac[i] = (unsigned char)b[i];
            found = 1;
        }
    }
    fclose(arp);
    return found;
}

int SendARP(uint32_t DestIP, uint32_t SrcIP, void *pMacAddr, uint32_t *PhyAddrLen)
{
    (void)SrcIP;
    if (!connected(DestIP))
        return ERROR_BAD_NET_NAME;
    struct sockaddr_in to = { .sin_family = AF_INET, .sin_port = htons(9) };
    to.sin_addr.s_addr = DestIP;
    int s = socket(AF_INET, SOCK_DGRAM, 0);
    if (s >= 0) {
        sendto(s, "", 0, 0, (struct sockaddr *)&to, sizeof to);
        close(s);
    }
    unsigned char mac[6];
    for (int tries = 0; tries < 20; tries++) {
        if (arp_entry(DestIP, mac)) {
            memcpy(pMacAddr, mac, 6);
            *PhyAddrLen = 6;
            return NO_ERROR;
        }
        usleep(50000);
    }
    return ERROR_BAD_NET_NAME;
}
