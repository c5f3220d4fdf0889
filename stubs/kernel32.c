/* Stand-in for kernel32's Sleep, which Module2 declares with Declare ... Lib "kernel32".
   Built as libkernel32.so beside the program, where Mono looks for "kernel32". */
#include <unistd.h>

void Sleep(int dwMilliseconds)
{
    usleep((useconds_t)dwMilliseconds * 1000);
}
