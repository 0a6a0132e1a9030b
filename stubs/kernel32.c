/* Stand-in for Windows' kernel32 Sleep under Mono: Form1 declares Sleep Lib "kernel32", and the
   build makes this file into libkernel32.so beside LanteDex.exe. */
#include <unistd.h>

void Sleep(unsigned int ms)
{
    usleep(ms * 1000);
}
