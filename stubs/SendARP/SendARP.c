/* Stands in for SendARP of the Windows IP Helper library (iphlpapi.dll), which Ind_EthForm and
   IPScanner declare to read a host's MAC address. On Linux the kernel's ARP table in /proc/net/arp
   is looked up instead of sending a request; an address with no complete entry (such as loopback)
   gives ERROR_BAD_NET_NAME and no MAC, as SendARP does for a host that does not answer.
   Built by Firmware_Uploader's project into build/libSendARP.so, mapped in FW_Uploader.exe.config. */
#include <stdio.h>
#include <string.h>
#include <arpa/inet.h>

#define NO_ERROR 0
#define ERROR_BAD_NET_NAME 67
#define ERROR_INVALID_PARAMETER 87
#define ERROR_BUFFER_OVERFLOW 111

int SendARP(unsigned int DestIP, unsigned int SrcIP, void *pMacAddr, unsigned int *PhyAddrLen)
{
    char line[256], ip[64], hw[64];
    unsigned int type, flags, m[6];
    struct in_addr a;
    FILE *f;
    int found = 0;
    (void)SrcIP;
    if (pMacAddr == NULL || PhyAddrLen == NULL) return ERROR_INVALID_PARAMETER;
    f = fopen("/proc/net/arp", "r");
    if (f == NULL) return ERROR_BAD_NET_NAME;
    while (!found && fgets(line, sizeof line, f) != NULL) {
        if (sscanf(line, "%63s %x %x %63s", ip, &type, &flags, hw) != 4) continue;
        if (inet_aton(ip, &a) == 0 || a.s_addr != DestIP || (flags & 0x2) == 0) continue;
        if (sscanf(hw, "%x:%x:%x:%x:%x:%x", &m[0], &m[1], &m[2], &m[3], &m[4], &m[5]) == 6) found = 1;
    }
    fclose(f);
    if (!found) return ERROR_BAD_NET_NAME;
    if (*PhyAddrLen < 6) { *PhyAddrLen = 6; return ERROR_BUFFER_OVERFLOW; }
    for (int i = 0; i < 6; i++) ((unsigned char *)pMacAddr)[i] = (unsigned char)m[i];
    *PhyAddrLen = 6;
    return NO_ERROR;
}
