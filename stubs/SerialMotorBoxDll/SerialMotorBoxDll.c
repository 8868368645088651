/* Stand-in for SerialMotorBoxDll.dll, the motor box's Windows driver, and for the box behind it.
 * No serial port is opened: the box is simulated in memory. Each call writes one line with its
 * name and arguments to the file named by SERIALMOTORBOX_LOG, or to standard output when that is
 * unset. The box's inputs come from SERIALMOTORBOX_DIGITAL_INPUTS (0 when unset) and
 * SERIALMOTORBOX_KNOB_SWITCHES (255 when unset: the switches are active-low, so all off). */
#include <stdarg.h>
#include <stdio.h>
#include <stdlib.h>

#define GROUPS 6 /* the primary group (-1) and the auxiliary groups 1 to 5 */
#define AXES 3   /* 0 X, 1 Y, 2 Z */

typedef struct {
    int position[AXES], acceleration[AXES], speed[AXES];
    unsigned char homeSpeed;
} MotorGroup;

static MotorGroup groups[GROUPS];
static int shutterCircuit, dacsTriStated, digitalOutputs;
static int shutterStates[4], shutterPulseDurations[4], dacValues[12];
static int port, baud, dataBits, stopBits, parity;

static void logCall(const char *format, ...)
{
    const char *path = getenv("SERIALMOTORBOX_LOG");
    FILE *out = path && *path ? fopen(path, "a") : stdout;
    va_list args;
    if (!out)
        return;
    va_start(args, format);
    vfprintf(out, format, args);
    va_end(args);
    fputc('\n', out);
    if (out == stdout)
        fflush(out);
    else
        fclose(out);
}

static MotorGroup *group(short motorGroup)
{
    int index = motorGroup < 0 ? 0 : motorGroup;
    return &groups[index < GROUPS ? index : GROUPS - 1];
}

static int axis(short motor)
{
    return motor >= 0 && motor < AXES ? motor : 0;
}

static short input(const char *name, short unset)
{
    const char *value = getenv(name);
    return value && *value ? (short)strtol(value, NULL, 0) : unset;
}

static void move(int *position, int steps, short mode)
{
    *position = mode == 0 ? steps : *position + steps;
}

int InitMotorBox(int serialPort, int baudRate, int dataBitCount, int stopBitCount, int parityMode)
{
    port = serialPort, baud = baudRate, dataBits = dataBitCount, stopBits = stopBitCount, parity = parityMode;
    logCall("InitMotorBox(%d, %d, %d, %d, %d)", serialPort, baudRate, dataBitCount, stopBitCount, parityMode);
    return 0;
}

int SetMotorAcceleration(short motorGroup, short motor, int acceleration)
{
    group(motorGroup)->acceleration[axis(motor)] = acceleration;
    logCall("SetMotorAcceleration(%d, %d, %d)", motorGroup, motor, acceleration);
    return 0;
}

int SetMotorSpeed(short motorGroup, short motor, int speed)
{
    group(motorGroup)->speed[axis(motor)] = speed;
    logCall("SetMotorSpeed(%d, %d, %d)", motorGroup, motor, speed);
    return 0;
}

int SetMotorInitialPosition(short motorGroup, short motor, int position)
{
    group(motorGroup)->position[axis(motor)] = position;
    logCall("SetMotorInitialPosition(%d, %d, %d)", motorGroup, motor, position);
    return 0;
}

int SetMotorAccelerationAllAxes(short motorGroup, int x, int y, int z)
{
    MotorGroup *g = group(motorGroup);
    g->acceleration[0] = x, g->acceleration[1] = y, g->acceleration[2] = z;
    logCall("SetMotorAccelerationAllAxes(%d, %d, %d, %d)", motorGroup, x, y, z);
    return 0;
}

int SetMotorSpeedAllAxes(short motorGroup, int x, int y, int z)
{
    MotorGroup *g = group(motorGroup);
    g->speed[0] = x, g->speed[1] = y, g->speed[2] = z;
    logCall("SetMotorSpeedAllAxes(%d, %d, %d, %d)", motorGroup, x, y, z);
    return 0;
}

int SetMotorInitialPositionAllAxes(short motorGroup, int x, int y, int z)
{
    MotorGroup *g = group(motorGroup);
    g->position[0] = x, g->position[1] = y, g->position[2] = z;
    logCall("SetMotorInitialPositionAllAxes(%d, %d, %d, %d)", motorGroup, x, y, z);
    return 0;
}

int MoveMotor(short motorGroup, short motor, int steps, short mode, short waitState)
{
    move(&group(motorGroup)->position[axis(motor)], steps, mode);
    logCall("MoveMotor(%d, %d, %d, %d, %d)", motorGroup, motor, steps, mode, waitState);
    return 0;
}

int MoveMotorAllAxes(short motorGroup, int x, int y, int z, short mode, short waitState)
{
    MotorGroup *g = group(motorGroup);
    move(&g->position[0], x, mode), move(&g->position[1], y, mode), move(&g->position[2], z, mode);
    logCall("MoveMotorAllAxes(%d, %d, %d, %d, %d, %d)", motorGroup, x, y, z, mode, waitState);
    return 0;
}

int GetMotorPosition(short motorGroup, short motor)
{
    logCall("GetMotorPosition(%d, %d)", motorGroup, motor);
    return group(motorGroup)->position[axis(motor)];
}

int GetMotorPositionAllAxes(short motorGroup, int *x, int *y, int *z)
{
    MotorGroup *g = group(motorGroup);
    *x = g->position[0], *y = g->position[1], *z = g->position[2];
    logCall("GetMotorPositionAllAxes(%d)", motorGroup);
    return 0;
}

int HomeMotor(short motorGroup, short motor)
{
    group(motorGroup)->position[axis(motor)] = 0;
    logCall("HomeMotor(%d, %d)", motorGroup, motor);
    return 0;
}

int HomeMotorAllAxes(short motorGroup)
{
    MotorGroup *g = group(motorGroup);
    g->position[0] = g->position[1] = g->position[2] = 0;
    logCall("HomeMotorAllAxes(%d)", motorGroup);
    return 0;
}

int HomeMotorBackoff(short motorGroup)
{
    logCall("HomeMotorBackoff(%d)", motorGroup);
    return 0;
}

int HomeMotorSpeed(short motorGroup, unsigned char speed)
{
    group(motorGroup)->homeSpeed = speed;
    logCall("HomeMotorSpeed(%d, %d)", motorGroup, speed);
    return 0;
}

int SetShutterPulseGenerationCircuitry(int circuitState)
{
    shutterCircuit = circuitState;
    logCall("SetShutterPulseGenerationCircuitry(%d)", circuitState);
    return 0;
}

int SetShutterState(short shutterNumber, int shutterState)
{
    shutterStates[shutterNumber & 3] = shutterState;
    logCall("SetShutterState(%d, %d)", shutterNumber, shutterState);
    return 0;
}

int SetShutterPulseDuration(short shutterNumber, short duration)
{
    shutterPulseDurations[shutterNumber & 3] = duration;
    logCall("SetShutterPulseDuration(%d, %d)", shutterNumber, duration);
    return 0;
}

int EnableDACs(void)
{
    dacsTriStated = 0;
    logCall("EnableDACs()");
    return 0;
}

int TriStateDACs(void)
{
    dacsTriStated = 1;
    logCall("TriStateDACs()");
    return 0;
}

int SetDACOutput(short dacNumber, short dacValue)
{
    dacValues[(unsigned short)dacNumber % 12] = dacValue;
    logCall("SetDACOutput(%d, %d)", dacNumber, dacValue);
    return 0;
}

int ReadDigitalInputs(short *digitalInputs)
{
    *digitalInputs = input("SERIALMOTORBOX_DIGITAL_INPUTS", 0);
    logCall("ReadDigitalInputs() = %d", *digitalInputs);
    return 0;
}

int ReadKnobBoxSwitches(short *switches)
{
    *switches = input("SERIALMOTORBOX_KNOB_SWITCHES", 255);
    logCall("ReadKnobBoxSwitches() = %d", *switches);
    return 0;
}

int SetDigitalOutputs(short outputs)
{
    digitalOutputs = outputs;
    logCall("SetDigitalOutputs(%d)", outputs);
    return 0;
}
