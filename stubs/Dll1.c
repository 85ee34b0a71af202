/* Stand-in for the native Dll1.dll: the device's (GPU's) work is done here on the CPU. */
#include <stdint.h>

#define MAX_TEST 1000000

static uint32_t input[MAX_TEST], result[MAX_TEST];
static int count;

static uint32_t compute(uint32_t x) { return x * x + (x >> 7); }

void CPULoad(void) {
    uint32_t seed = 1;
    for (count = 0; count < MAX_TEST; count++)
        input[count] = seed = seed * 1664525u + 1013904223u;
}

void GPUCompute(void) {
    for (int i = 0; i < count; i++) result[i] = compute(input[i]);
}

int64_t CPUTest(void) {
    int64_t wrong = 0;
    for (int i = 0; i < count; i++) wrong += result[i] != compute(input[i]);
    return wrong;
}
